' Supplies the English-language overrides of LanguageOptions members for the article-type
' allowance and provision screens: captions for text boxes, labels, buttons, list views and
' list-view columns, and the message texts for deleting records and rejecting selections. Every
' property here is a plain pass-through: the getter returns its backing field and the setter
' stores the incoming value unchanged, so the class only holds state and does no lookup, fallback,
' validation or formatting. The attributes on each property feed designer tooling. Category groups
' entries by its exact string, Description gives the German help text shown to whoever edits the
' captions, and DesignerSerializationVisibility.Content asks the designer to serialize the value's
' contents rather than a reference. No property depends on another, so they can be read or
' assigned in any order.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' Caption for the allowance price-category text box, typed as Text like the other text-box and
    ''' label entries, while the column captions further down are plain String. The Category string
    ''' "MainType_ArticleAllowance" places it in the same property-grid group as the other allowance
    ''' entries.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein.")>
    Public Overrides Property txt_MainType_ArticleAllowance_PriceCategory As Text
        Get
            ' Returns whatever was last assigned, including Nothing if no value was ever set; no
            ' default English caption is substituted here.
            Return Me._txt_MainType_ArticleAllowance_PriceCategory
        End Get
        Set(value As Text)
            ' Stores the value exactly as given, with no validation or change notification, so the
            ' next read returns this same value.
            Me._txt_MainType_ArticleAllowance_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the allowance document-note text box. It follows the same pass-through pattern,
    ''' so editing it in a property grid only replaces the stored Text value.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein.")>
    Public Overrides Property txt_MainType_ArticleAllowance_DocumentNote As Text
        Get
            Return Me._txt_MainType_ArticleAllowance_DocumentNote
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleAllowance_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the standard-allowance text box. Overriding the base member lets code that holds
    ''' a LanguageOptions reference read this English value without knowing the concrete type.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard-Rabatt' ein.")>
    Public Overrides Property txt_MainType_ArticleAllowance_AllowanceStandard As Text
        Get
            Return Me._txt_MainType_ArticleAllowance_AllowanceStandard
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleAllowance_AllowanceStandard = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the allowance list view as a whole, typed as Text, which is separate from the
    ''' String captions of its individual columns below.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Artikel-Art - Rabatt - Auflistung' ein.")>
    Public Overrides Property lsv_MainType_ArticleAllowance As Text
        Get
            ' The getter has no side effects, so reading the list-view caption repeatedly, for
            ' example on every refresh, always yields the stored value.
            Return Me._lsv_MainType_ArticleAllowance
        End Get
        Set(value As Text)
            Me._lsv_MainType_ArticleAllowance = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the list-view column holding the article-type matchcode. It is a plain
    ''' String, so Nothing and the empty string both pass straight through to the caller.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Matchcode der Artikel-Art' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleAllowance_MainType As String
        Get
            Return Me._lsv_clm_MainType_ArticleAllowance_MainType
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleAllowance_MainType = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the price-category column of the allowance list view. Its description
    ''' matches that of the price-category text box, so both are edited side by side in the same
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleAllowance_PriceCategory As String
        Get
            Return Me._lsv_clm_MainType_ArticleAllowance_PriceCategory
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleAllowance_PriceCategory = value
        End Set
    End Property


    ''' <summary>
    ''' Header text for the document-note column of the allowance list view.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleAllowance_DocumentNote As String
        Get
            Return Me._lsv_clm_MainType_ArticleAllowance_DocumentNote
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleAllowance_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the standard-allowance column. Together with the three column captions above
    ''' it, this gives the four column headers of the allowance list view.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleAllowance_AllowanceStandard As String
        Get
            Return Me._lsv_clm_MainType_ArticleAllowance_AllowanceStandard
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleAllowance_AllowanceStandard = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting an allowance entry. The Description tells the editor that
    ''' #return# stands for a line break.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
    Public Overrides Property msg_MainType_ArticleAllowance_Delete As String
        Get
            ' Returns the raw stored string with any #return# tokens left in place, because
            ' nothing in this property expands them.
            Return Me._msg_MainType_ArticleAllowance_Delete
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleAllowance_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Text for an allowance record that was already deleted. According to its Description it may
    ''' contain #return#, #Zeit# for the deletion date and time, and #Benutzer# for the user who
    ''' deleted it.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overrides Property msg_MainType_ArticleAllowance_Killed As String
        Get
            ' A stored value such as "Deleted on #Zeit# by #Benutzer#." comes back exactly like
            ' that; no tokens are filled in here.
            Return Me._msg_MainType_ArticleAllowance_Killed
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleAllowance_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an invalid price-category choice on the allowance screen. Its Description lists
    ''' the same three placeholder tokens as the already-deleted message, and the setter accepts any
    ''' string without checking which tokens it contains.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Ungültige Preiskategorie' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overrides Property msg_MainType_ArticleAllowance_InvalidPriceCategorySelection As String
        Get
            Return Me._msg_MainType_ArticleAllowance_InvalidPriceCategorySelection
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleAllowance_InvalidPriceCategorySelection = value
        End Set
    End Property

    ''' <summary>
    ''' Message for an invalid document-note choice on the allowance screen, stored and returned
    ''' verbatim like the price-category message above.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleAllowance"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Ungültiges Beleg-Merkmals' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overrides Property msg_MainType_ArticleAllowance_InvalidDocumentNoteSelection As String
        Get
            ' Assigning a new message through the setter takes effect for the next read, because
            ' no copy is cached anywhere else in this class.
            Return Me._msg_MainType_ArticleAllowance_InvalidDocumentNoteSelection
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleAllowance_InvalidDocumentNoteSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the provision button that switches to the agency view. It uses the TextType
    ''' type, unlike the Text-typed labels, and sits in the "MainType_ArticleProvision" category
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Provision - Agentur' ein.")>
    Public Overrides Property btn_MainType_ArticleProvision_Agency As TextType
        Get
            ' Returns the stored TextType value unchanged; this class never converts between
            ' TextType and Text.
            Return Me._btn_MainType_ArticleProvision_Agency
        End Get
        Set(value As TextType)
            Me._btn_MainType_ArticleProvision_Agency = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the provision button that switches to the agent view, the counterpart of the
    ''' agency button above.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art - Artikel-Art - Provision - Vertreter' ein.")>
    Public Overrides Property btn_MainType_ArticleProvision_Agent As TextType
        Get
            Return Me._btn_MainType_ArticleProvision_Agent
        End Get
        Set(value As TextType)
            Me._btn_MainType_ArticleProvision_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label for the agency provision area. Its Category string
    ''' "MainTypeArticle_Provision" differs from "MainType_ArticleProvision", so a property grid
    ''' lists it under its own heading, apart from the other provision captions.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift' ein.")>
    Public Overrides Property lbl_MainTypeArticle_Provision_Agency_Headline As Text
        Get
            Return Me._lbl_MainTypeArticle_Provision_Agency_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainTypeArticle_Provision_Agency_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label above the agency provision listing. It shares the "MainTypeArticle_Provision"
    ''' group with the headline above.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift der Auflistung' ein.")>
    Public Overrides Property lbl_MainTypeArticle_Provision_Agency_Headline_Register As Text
        Get
            Return Me._lbl_MainTypeArticle_Provision_Agency_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_MainTypeArticle_Provision_Agency_Headline_Register = value
        End Set
    End Property


    ''' <summary>
    ''' Headline label for the agent provision area, in the same "MainTypeArticle_Provision" group
    ''' as the agency headlines. The getter and setter touch only their own field, so changing it
    ''' leaves the agency headline untouched.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift' ein.")>
    Public Overrides Property lbl_MainTypeArticle_Provision_Agent_Headline As Text
        Get
            Return Me._lbl_MainTypeArticle_Provision_Agent_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainTypeArticle_Provision_Agent_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label above the agent provision listing. Like every property here, it passes its
    ''' value straight through.
    ''' </summary>
    <System.ComponentModel.Category("MainTypeArticle_Provision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Type - Agentur-Provision - Überschrift der Auflistung' ein.")>
    Public Overrides Property lbl_MainTypeArticle_Provision_Agent_Headline_Register As Text
        Get
            Return Me._lbl_MainTypeArticle_Provision_Agent_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_MainTypeArticle_Provision_Agent_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption next to the article-type matchcode field on the provision screen, grouped
    ''' under "MainType_ArticleProvision".
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Artikel-Art Matchcode' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_ArticleType As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_ArticleType
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the provision price-category field. It mirrors the allowance
    ''' price-category text-box caption but is stored separately, so the two screens can show
    ''' different wording.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_PriceCategory As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_PriceCategory
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the provision document-note field.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_DocumentNote As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_DocumentNote
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_DocumentNote = value
        End Set
    End Property


    ''' <summary>
    ''' Label caption for the agency standard-provision value.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Agentur - Standard-Provision' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agency_ProvisionStandard As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agency_ProvisionStandard
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agency_ProvisionStandard = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the standard provision of agent 1. Agents 1 and 2 each have their own
    ''' caption property, so the two labels can be worded independently.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Vertreter 1 - Standard-Provision' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agent_Provision1Standard As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agent_Provision1Standard
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agent_Provision1Standard = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the standard provision of agent 2, the second of the two agent-specific
    ''' standard-provision labels.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Vertreter 2 - Standard-Provision' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agent_Provision2Standard As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agent_Provision2Standard
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agent_Provision2Standard = value
        End Set
    End Property


    ''' <summary>
    ''' Headline label for the provision scale section. The Category string
    ''' "MainType_ArticleProvision_" ends with an underscore, so it forms a group separate from
    ''' "MainType_ArticleProvision"; this group also holds the three provision headlines that
    ''' follow.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision_"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Staffel - Überschrift' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Scale_Headline As Text
        Get
            ' Returns the stored headline Text unchanged, or Nothing if none was set.
            Return Me._lbl_MainType_ArticleProvision_Scale_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Scale_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline above the agency provision column within the scale section, in the
    ''' underscore-suffixed category group.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision_"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Agentur - Überschrift' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agency_Provision_Headline As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agency_Provision_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agency_Provision_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline above the agent 1 provision column within the scale section.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision_"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 1 - Überschrift' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agent_Provision1_Headline As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agent_Provision1_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agent_Provision1_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline above the agent 2 provision column within the scale section, the last of the four
    ''' entries in that group.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision_"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 2 - Überschrift' ein.")>
    Public Overrides Property lbl_MainType_ArticleProvision_Agent_Provision2_Headline As Text
        Get
            Return Me._lbl_MainType_ArticleProvision_Agent_Provision2_Headline
        End Get
        Set(value As Text)
            Me._lbl_MainType_ArticleProvision_Agent_Provision2_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the article-type matchcode text box on the provision screen. It is stored
    ''' separately from the label caption for the same field, so label and box can carry different
    ''' text.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des LabTextfeldesels für 'Stammsatz-Art - Artikel-Art - Provision - Artikel-Art Matchcode' ein.")>
    Public Overrides Property txt_MainType_ArticleProvision_ArticleType As Text
        Get
            Return Me._txt_MainType_ArticleProvision_ArticleType
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleProvision_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the provision price-category text box, independent of the allowance text box
    ''' with the same purpose.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    Public Overrides Property txt_MainType_ArticleProvision_PriceCategory As Text
        Get
            Return Me._txt_MainType_ArticleProvision_PriceCategory
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleProvision_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the provision document-note text box.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    Public Overrides Property txt_MainType_ArticleProvision_DocumentNote As Text
        Get
            Return Me._txt_MainType_ArticleProvision_DocumentNote
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleProvision_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the standard-provision text box. There is a single text-box caption here, while
    ''' standard provision has three separate label captions for agency and agents 1 and 2.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Standard-Provision' ein.")>
    Public Overrides Property txt_MainType_ArticleProvision_ProvisionStandard As Text
        Get
            Return Me._txt_MainType_ArticleProvision_ProvisionStandard
        End Get
        Set(value As Text)
            Me._txt_MainType_ArticleProvision_ProvisionStandard = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the provision list view as a whole, typed as Text like the allowance list-view
    ''' caption.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Artikel-Art - Provision - Auflistung' ein.")>
    Public Overrides Property lsv_MainType_ArticleProvision As Text
        Get
            Return Me._lsv_MainType_ArticleProvision
        End Get
        Set(value As Text)
            Me._lsv_MainType_ArticleProvision = value
        End Set
    End Property


    ''' <summary>
    ''' Header text for the article-type matchcode column of the provision list view, a String that
    ''' is stored and returned as given.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Matchcode der Artikel-Art' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleProvision_MainType As String
        Get
            Return Me._lsv_clm_MainType_ArticleProvision_MainType
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleProvision_MainType = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the provision price-category column.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleProvision_PriceCategory As String
        Get
            Return Me._lsv_clm_MainType_ArticleProvision_PriceCategory
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleProvision_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the provision document-note column.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    Public Overrides Property lsv_clm_MainType_ArticleProvision_DocumentNote As String
        Get
            Return Me._lsv_clm_MainType_ArticleProvision_DocumentNote
        End Get
        Set(value As String)
            Me._lsv_clm_MainType_ArticleProvision_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the agency provision column. Its Category string
    ''' "Main_Type_ArticleProvision_Agency" is unique, so a property grid shows this entry alone
    ''' under that heading.
    ''' </summary>
    <System.ComponentModel.Category("Main_Type_ArticleProvision_Agency"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Agentur' ein.")>
    Public Overrides Property lsv_clm_Main_Type_ArticleProvision_Agency_Provision As String
        Get
            Return Me._lsv_clm_Main_Type_ArticleProvision_Agency_Provision
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Type_ArticleProvision_Agency_Provision = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the agent 1 provision column, also alone in its own category
    ''' "Main_Type_ArticleProvision_Agent1".
    ''' </summary>
    <System.ComponentModel.Category("Main_Type_ArticleProvision_Agent1"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 1' ein.")>
    Public Overrides Property lsv_clm_Main_Type_ArticleProvision_Agent1_Provision As String
        Get
            Return Me._lsv_clm_Main_Type_ArticleProvision_Agent1_Provision
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Type_ArticleProvision_Agent1_Provision = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the agent 2 provision column, alone in "Main_Type_ArticleProvision_Agent2".
    ''' Together with the agency and agent 1 columns, this gives three provision columns alongside
    ''' the matchcode, price-category and document-note columns.
    ''' </summary>
    <System.ComponentModel.Category("Main_Type_ArticleProvision_Agent2"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 2' ein.")>
    Public Overrides Property lsv_clm_Main_Type_ArticleProvision_Agent2_Provision As String
        Get
            Return Me._lsv_clm_Main_Type_ArticleProvision_Agent2_Provision
        End Get
        Set(value As String)
            Me._lsv_clm_Main_Type_ArticleProvision_Agent2_Provision = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting a provision entry. The Description documents #return# as a
    ''' line break, and the getter leaves that token unexpanded.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
    Public Overrides Property msg_MainType_ArticleProvision_Delete As String
        Get
            Return Me._msg_MainType_ArticleProvision_Delete
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleProvision_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Text for a provision record that was already deleted. The Description allows #return#,
    ''' #Zeit# and #Benutzer#, and the value is stored and returned without substitution, like its
    ''' allowance counterpart.
    ''' </summary>
    <System.ComponentModel.Category("MainType_ArticleProvision"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overrides Property msg_MainType_ArticleProvision_Killed As String
        Get
            ' Returns the stored template verbatim, so it comes back with any #Zeit# and
            ' #Benutzer# tokens still in place.
            Return Me._msg_MainType_ArticleProvision_Killed
        End Get
        Set(value As String)
            Me._msg_MainType_ArticleProvision_Killed = value
        End Set
    End Property


End Class
