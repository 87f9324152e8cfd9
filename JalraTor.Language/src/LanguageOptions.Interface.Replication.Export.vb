Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Every caption here follows one pattern. Category puts the entry under a heading in the
    ''' property grid. Description is the help text the grid shows for the selected entry. The
    ''' caption itself is the property value. Changing a Description string only changes that help
    ''' text, never the caption shown on screen.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Import - Datei-Auswahl' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Interface_Import_FileSelection As TextType
        Get
            ' The getter returns the stored object itself. DesignerSerializationVisibility.Content
            ' makes the designer save the members of the object this getter returns, rather than
            ' assigning a new object through the setter. So the field needs to hold an instance
            ' whenever the designer saves, or there is nothing to write.
            Return _btn_Interface_Import_FileSelection
        End Get
        Set(value As TextType)
            ' The value is stored as given, with no checks. Nothing is kept and handed back by the
            ' getter unchanged. No change event is raised here, so an open grid or form shows the
            ' new caption only when it reads the property again.
            _btn_Interface_Import_FileSelection = value
        End Set
    End Property


    ''' <summary>
    ''' With the property grid's default categorized alphabetical sort, this caption appears under
    ''' the Interface heading by its property name, not in the order the entries are declared here.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Beenden' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Interface_End As TextType
        Get
            ' The getter does no lookup and has no fallback, so the caption for the end button is
            ' exactly what the field holds when the property is read.
            Return _btn_Interface_End
        End Get
        Set(value As TextType)
            ' Each btn entry writes only its own backing field, so replacing this caption leaves
            ' the file-selection and report-save captions untouched.
            _btn_Interface_End = value
        End Set
    End Property


    ''' <summary>
    ''' All properties are Overridable, so a derived class can replace the getter and setter. Code
    ''' reading through a LanguageOptions reference then gets the derived behaviour, not this field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstelle - Information - Bericht speichern' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Interface_ReportSave As TextType
        Get
            ' In this class, reading the property right after assigning it returns the assigned
            ' value, because the getter and setter touch one field and nothing else.
            Return _btn_Interface_ReportSave
        End Get
        Set(value As TextType)
            ' The old value is not compared before the write, so assigning the same caption twice
            ' simply stores it again.
            _btn_Interface_ReportSave = value
        End Set
    End Property


    ''' <summary>
    ''' The prefix names the kind of control the caption is for. btn entries are typed TextType,
    ''' while lbl, txt, chk and rad entries are typed Text. A caption moved to another kind of
    ''' control may therefore need a different property type as well as a new prefix.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Nur Änderungen' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_OnlyChanges_Info As Text
        Get
            ' The getter supplies no default wording; whatever a caller shows for this label comes
            ' straight from the field.
            Return _lbl_Interface_OnlyChanges_Info
        End Get
        Set(value As Text)
            ' This label keeps its own field, so a Text assigned here is not shared with any other
            ' entry about changes.
            _lbl_Interface_OnlyChanges_Info = value
        End Set
    End Property


    ''' <summary>
    ''' The trailing ' _' joins each attribute line to the declaration below; the lsv entries at the
    ''' end of the class write the same attributes without it, relying on VB's implicit continuation
    ''' after an attribute.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Existenzkontrolle' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ExistControl As Text
        Get
            ' Like the other getters in this file, this returns the field as stored; the
            ' existence-control label is not built from other captions.
            Return _lbl_Interface_ExistControl
        End Get
        Set(value As Text)
            ' The setter stores the given Text and nothing more, so the label for the existence
            ' control can be swapped without touching any other caption here.
            _lbl_Interface_ExistControl = value
        End Set
    End Property


    ''' <summary>
    ''' This label and txt_Interface_Replication_File further down describe the same replication
    ''' file but sit in separate fields, so their captions may differ.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_File As Text
        Get
            ' The getter reads only this field, so a caption set for the replication-file text
            ' field never appears here.
            Return _lbl_Interface_Replication_File
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_File = value
        End Set
    End Property


    ''' <summary>
    ''' Import, export and replication file each have an lbl entry here and a matching txt entry
    ''' later; another file kind would need both to keep the same pattern.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Import-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Import_File As Text
        Get
            ' Having no Implements clause, this property does not, by this declaration, fulfil a
            ' member of iLanguage_KanBan; it is reached through LanguageOptions or a derived
            ' class.
            Return _lbl_Interface_Import_File
        End Get
        Set(value As Text)
            ' Assigning a caption here leaves txt_Interface_Import_File unchanged, since that
            ' entry writes a different field.
            _lbl_Interface_Import_File = value
        End Set
    End Property


    ''' <summary>
    ''' The export file label comes right before the export path label; both are under Interface and
    ''' are told apart in the grid by name and help text.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Export-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_File As Text
        Get
            ' Because the property is Overridable, a derived class may return something other than
            ' this field; only this base implementation is a direct read.
            Return _lbl_Interface_Export_File
        End Get
        Set(value As Text)
            _lbl_Interface_Export_File = value
        End Set
    End Property


    ''' <summary>
    ''' File and path are distinct entries: a caption stored for lbl_Interface_Export_File is never
    ''' returned by this property, and the reverse holds too.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Export-Pfad' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_Path As Text
        Get
            Return _lbl_Interface_Export_Path
        End Get
        Set(value As Text)
            _lbl_Interface_Export_Path = value
        End Set
    End Property


    ''' <summary>
    ''' The four replication info labels for new, unchanged, changed and deleted data each hold
    ''' their own Text, so every one of these captions can be worded separately.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Info zu neuen Daten' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ReplicationInfo_New As Text
        Get
            Return _lbl_Interface_ReplicationInfo_New
        End Get
        Set(value As Text)
            _lbl_Interface_ReplicationInfo_New = value
        End Set
    End Property


    ''' <summary>
    ''' The grid shows Description strings exactly as written, in German; nothing in this class
    ''' translates help text, and only the caption values are edited through these properties.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Info zu unveränderten Daten' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ReplicationInfo_Unchanged As Text
        Get
            ' Returns the unchanged-data caption as stored; it is not derived from the
            ' changed-data or new-data labels.
            Return _lbl_Interface_ReplicationInfo_Unchanged
        End Get
        Set(value As Text)
            _lbl_Interface_ReplicationInfo_Unchanged = value
        End Set
    End Property


    ''' <summary>
    ''' For example, setting this changed-data label and then reading
    ''' lbl_Interface_ReplicationInfo_New still returns the new-data caption, since the two
    ''' properties share no field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Info zu veränderten Daten' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ReplicationInfo_Changed As Text
        Get
            Return _lbl_Interface_ReplicationInfo_Changed
        End Get
        Set(value As Text)
            _lbl_Interface_ReplicationInfo_Changed = value
        End Set
    End Property


    ''' <summary>
    ''' This is the last of the replication info group; a fifth status label would need its own
    ''' property and field in the same form.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Info zu Löschungen' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ReplicationInfo_Delete As Text
        Get
            ' The delete-info getter, like the rest of the group, does not check whether a caption
            ' was ever assigned.
            Return _lbl_Interface_ReplicationInfo_Delete
        End Get
        Set(value As Text)
            _lbl_Interface_ReplicationInfo_Delete = value
        End Set
    End Property


    ''' <summary>
    ''' The distributor, agent, producer, article type, product type and event type selection labels
    ''' that follow form one group, but the code links them only through their common Category.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl des Lieferanten' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_Distributor As Text
        Get
            Return _lbl_Interface_Replication_Distributor
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_Distributor = value
        End Set
    End Property


    ''' <summary>
    ''' Like its neighbours, this agent label is independent storage; nothing here keeps the
    ''' selection captions consistent with one another.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl des Vertreters' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_Agent As Text
        Get
            Return _lbl_Interface_Replication_Agent
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_Agent = value
        End Set
    End Property


    ''' <summary>
    ''' Getter and setter pass the value through unchanged, so the caption for the producer
    ''' selection is exactly what was last assigned.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl des Hersteller' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_Producer As Text
        Get
            Return _lbl_Interface_Replication_Producer
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_Producer = value
        End Set
    End Property


    ''' <summary>
    ''' Article type and product type are separate entries with separate fields, even though both
    ''' describe a type selection for replication.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl der Artikel-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_ArticleType As Text
        Get
            Return _lbl_Interface_Replication_ArticleType
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_ArticleType = value
        End Set
    End Property


    ''' <summary>
    ''' The Description string differs from the one above in the type it names, which is what tells
    ''' the two entries apart in the grid's help pane.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl der Waren-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_ProductType As Text
        Get
            Return _lbl_Interface_Replication_ProductType
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_ProductType = value
        End Set
    End Property


    ''' <summary>
    ''' The event type selection label follows the same storage rule as the other selection labels:
    ''' one Overridable property over one field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Auswahl der Ereignis-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_EventType As Text
        Get
            Return _lbl_Interface_Replication_EventType
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_EventType = value
        End Set
    End Property


    ''' <summary>
    ''' The read-in date label is the last replication caption before the headline entries; its help
    ''' text names the date of reading in, not an export date.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Einlesedatum' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Replication_Date As Text
        Get
            Return _lbl_Interface_Replication_Date
        End Get
        Set(value As Text)
            _lbl_Interface_Replication_Date = value
        End Set
    End Property


    ''' <summary>
    ''' The two export headline labels, for article images and for sales-aid images, are separate
    ''' entries, so each export section can carry its own heading text.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Artikel-Bilder Export' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_ArticleImage_Headline As Text
        Get
            Return _lbl_Interface_Export_ArticleImage_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Export_ArticleImage_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' This getter does not fall back to the article-image headline when returning the sales-aid
    ''' headline; each headline stands alone.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Verkaufshilfen Bilder Export' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_HelpForSaleImage_Headline As Text
        Get
            Return _lbl_Interface_Export_HelpForSaleImage_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Export_HelpForSaleImage_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The export info labels parallel the replication info labels above but use their own fields;
    ''' changing lbl_Interface_ReplicationInfo_New does not affect this one.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Export - Info - Export' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_Info_New As Text
        Get
            Return _lbl_Interface_Export_Info_New
        End Get
        Set(value As Text)
            _lbl_Interface_Export_Info_New = value
        End Set
    End Property


    ''' <summary>
    ''' Stored like the other export info label; the getter returns this field without consulting
    ''' the replication info captions.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Export - Info - Übergangen' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_Info_Unchanged As Text
        Get
            Return _lbl_Interface_Export_Info_Unchanged
        End Get
        Set(value As Text)
            _lbl_Interface_Export_Info_Unchanged = value
        End Set
    End Property


    ''' <summary>
    ''' This label heads the identity selection whose choices are the
    ''' rad_Interface_Export_ArticleImage_IdentitySelection_ entries later in the class; the link
    ''' between them exists only in their shared name prefix.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Export - Artikelbilder nach Artikel-Id, Artikelnummer, Code o.a.' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Export_ArticleImage_IdentitySelection As Text
        Get
            ' The getter returns the heading caption alone; the choices beneath it are read
            ' through their own rad properties.
            Return _lbl_Interface_Export_ArticleImage_IdentitySelection
        End Get
        Set(value As Text)
            _lbl_Interface_Export_ArticleImage_IdentitySelection = value
        End Set
    End Property


    ''' <summary>
    ''' The three numbered import headlines, 1, 2 and 3, each have their own field; the number is
    ''' part of the property name only and selects no index.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Artikel-Daten Import 1' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Import_ArticleData1_Headline As Text
        Get
            Return _lbl_Interface_Import_ArticleData1_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Import_ArticleData1_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Because the numbered headlines are separate properties rather than a list, a fourth import
    ''' headline would mean another property and field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Artikel-Daten Import 2' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Import_ArticleData2_Headline As Text
        Get
            Return _lbl_Interface_Import_ArticleData2_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Import_ArticleData2_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' Setting headline 3 never changes headline 1 or 2; each setter writes only the field of its
    ''' own number.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Artikel-Daten Import 3' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Import_ArticleData3_Headline As Text
        Get
            Return _lbl_Interface_Import_ArticleData3_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Import_ArticleData3_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The Datanorm headline is an import headline kept apart from the numbered ones, under the
    ''' same Interface heading.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Überschrift - Artikel-Daten Datanorm' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_Import_ArticleDatanorm_Headline As Text
        Get
            Return _lbl_Interface_Import_ArticleDatanorm_Headline
        End Get
        Set(value As Text)
            _lbl_Interface_Import_ArticleDatanorm_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The all-records and active-records labels that follow describe alternative record scopes,
    ''' yet are stored as two independent captions.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich alle Datensätze' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_AllRecords As Text
        Get
            Return _lbl_Interface_AllRecords
        End Get
        Set(value As Text)
            _lbl_Interface_AllRecords = value
        End Set
    End Property


    ''' <summary>
    ''' Nothing here ensures that this caption differs from the all-records caption; both are set
    ''' and read without reference to each other.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich aktive Datensätze' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Interface_ActiveRecords As Text
        Get
            Return _lbl_Interface_ActiveRecords
        End Get
        Set(value As Text)
            _lbl_Interface_ActiveRecords = value
        End Set
    End Property


    ''' <summary>
    ''' txt entries label text fields and are separate from the lbl entries of the same name. For
    ''' example, lbl_Interface_Replication_File and txt_Interface_Replication_File are edited and
    ''' stored independently. Changing one leaves the other as it was.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Schnittstelle - Abgleich - Daten Abgleich-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Interface_Replication_File As Text
        Get
            Return _txt_Interface_Replication_File
        End Get
        Set(value As Text)
            _txt_Interface_Replication_File = value
        End Set
    End Property


    ''' <summary>
    ''' The import file text field caption is stored apart from lbl_Interface_Import_File, so a
    ''' label and its text field can be worded differently.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Schnittstelle - Import - Daten Import-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Interface_Import_File As Text
        Get
            Return _txt_Interface_Import_File
        End Get
        Set(value As Text)
            _txt_Interface_Import_File = value
        End Set
    End Property


    ''' <summary>
    ''' This export file text field caption follows the same lbl and txt pairing as the import and
    ''' replication file entries.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Schnittstelle - Export - Daten Export-Datei' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Interface_Export_File As Text
        Get
            Return _txt_Interface_Export_File
        End Get
        Set(value As Text)
            _txt_Interface_Export_File = value
        End Set
    End Property


    ''' <summary>
    ''' The export path text field caption is the txt partner of lbl_Interface_Export_Path; neither
    ''' property reads the other's field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Schnittstelle - Export - Pfad' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Interface_Export_Path As Text
        Get
            ' Returns the text field caption stored for the export path; the label caption stays
            ' in _lbl_Interface_Export_Path.
            Return _txt_Interface_Export_Path
        End Get
        Set(value As Text)
            _txt_Interface_Export_Path = value
        End Set
    End Property


    ''' <summary>
    ''' The chk and rad captions that follow are stored the same way as the labels. Each one is a
    ''' single Text value per control, with no separate checked and unchecked wording.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Löschprüfung unterdrücken' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Interface_CheckNotRecordsForDelete As Text
        Get
            Return _chk_Interface_CheckNotRecordsForDelete
        End Get
        Set(value As Text)
            _chk_Interface_CheckNotRecordsForDelete = value
        End Set
    End Property


    ''' <summary>
    ''' This checkbox caption and chk_Interface_CheckNotRecordsForDelete above name the two checks
    ''' that can be switched off; each caption lives in its own field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Schnittstelle - Import - Existenzprüfung unterdrücken' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Interface_CheckNotIfRecordsExist As Text
        Get
            Return _chk_Interface_CheckNotIfRecordsExist
        End Get
        Set(value As Text)
            _chk_Interface_CheckNotIfRecordsExist = value
        End Set
    End Property


    ''' <summary>
    ''' Select-all and unselect-all are two radio captions with separate storage, so each choice can
    ''' be labelled on its own.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - alle Datensätze markieren' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_SelectAll As Text
        Get
            Return _rad_Interface_SelectAll
        End Get
        Set(value As Text)
            ' The select-all caption is written as given; nothing checks that it differs from the
            ' unselect-all caption.
            _rad_Interface_SelectAll = value
        End Set
    End Property


    ''' <summary>
    ''' The getter and setter here mirror those of the select-all entry exactly and differ only in
    ''' the field they use.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - alle Datensätze entmarkieren' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_UnSelectAll As Text
        Get
            Return _rad_Interface_UnSelectAll
        End Get
        Set(value As Text)
            _rad_Interface_UnSelectAll = value
        End Set
    End Property


    ''' <summary>
    ''' This radio caption is independent of the delete-check checkbox caption; assigning one does
    ''' not change the other.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - Löschprüfung unterdrücken' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_CheckRecordsForDelete As Text
        Get
            Return _rad_Interface_CheckRecordsForDelete
        End Get
        Set(value As Text)
            _rad_Interface_CheckRecordsForDelete = value
        End Set
    End Property


    ''' <summary>
    ''' The article-image identity choices, article id, article number, distributor article number
    ''' and article code, are four radio captions, each in its own field.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - Artikelbilder identifizieren nach Artikel-Id' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_Export_ArticleImage_IdentitySelection_ArticleId As Text
        Get
            Return _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleId
        End Get
        Set(value As Text)
            _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleId = value
        End Set
    End Property


    ''' <summary>
    ''' Reading this returns the article-number caption only; the distributor article-number entry
    ''' below holds a separate value.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - Artikelbilder identifizieren nach Artikel-Nummmer' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumber As Text
        Get
            Return _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumber
        End Get
        Set(value As Text)
            _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumber = value
        End Set
    End Property


    ''' <summary>
    ''' This entry and the one above have the same help text. In the grid they are told apart only
    ''' by their property names, so edit the right one by name.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - Artikelbilder identifizieren nach Artikel-Nummmer' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumberDistributor As Text
        Get
            ' Code reads this caption by its property name; the shared help text plays no part in
            ' which value is returned.
            Return _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumberDistributor
        End Get
        Set(value As Text)
            _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleNumberDistributor = value
        End Set
    End Property


    ''' <summary>
    ''' The article-code choice ends the identity selection group; a new identification choice would
    ''' be another rad entry with the same prefix.
    ''' </summary>
    <ComponentModel.Category("Interface")> _
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstelle - Artikelbilder identifizieren nach Artikel-Code' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Interface_Export_ArticleImage_IdentitySelection_ArticleCode As Text
        Get
            Return _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleCode
        End Get
        Set(value As Text)
            _rad_Interface_Export_ArticleImage_IdentitySelection_ArticleCode = value
        End Set
    End Property


    ''' <summary>
    ''' These two list-view columns sit in their own category, so the grid lists them apart from the
    ''' other interface captions. Like all lsv_clm entries, they are plain String values rather than
    ''' Text. The grid edits them as a single text line, and they carry only what the string holds.
    ''' </summary>
    <ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - Import - Status' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Import_State As String
        Get
            ' String is immutable, so this caption cannot be edited in place through the value
            ' returned here; a change always goes through the setter with a new string.
            Return _lsv_clm_Interface_Import_State
        End Get
        Set(value As String)
            ' The string is stored as given; an empty string or Nothing is kept without
            ' substitution.
            _lsv_clm_Interface_Import_State = value
        End Set
    End Property


    ''' <summary>
    ''' This Category string has to match the one above letter for letter. The property grid groups
    ''' entries by the exact category text, so any difference, even in case, opens a separate group.
    ''' </summary>
    <ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - Export - Status' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_State As String
        Get
            ' Returns the export-state column caption from its own field, separate from the
            ' import-state column above.
            Return _lsv_clm_Interface_Export_State
        End Get
        Set(value As String)
            ' Assigning here leaves lsv_clm_Interface_Import_State as it was, even though the two
            ' columns share a category.
            _lsv_clm_Interface_Export_State = value
        End Set
    End Property


    ''' <summary>
    ''' This column caption is grouped with the general interface entries, not with the two columns
    ''' above, only because its Category text is exactly "Interface".
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Matchcode As String
        Get
            ' The matchcode column caption is returned as the plain string last stored.
            Return _lsv_clm_Interface_Matchcode
        End Get
        Set(value As String)
            ' Replacing the string here changes only the matchcode column caption; the description
            ' column below has its own field.
            _lsv_clm_Interface_Matchcode = value
        End Set
    End Property


    ''' <summary>
    ''' This column caption is also grouped under Interface; the attributes use the shorter name,
    ''' which VB resolves to the same DesignerSerializationVisibilityAttribute type as the full form
    ''' used earlier.
    ''' </summary>
    <ComponentModel.Category("Interface")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstelle - Export - Artikel-Bilder - Artikel-Bezeichnung 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Export_ArticleImage_ArticleDescription1 As String
        Get
            ' Returns the article description column caption unchanged; nothing pads, trims or
            ' translates it.
            Return _lsv_clm_Interface_Export_ArticleImage_ArticleDescription1
        End Get
        Set(value As String)
            ' As with every setter in this file, the value is written to one field and no other
            ' entry is touched.
            _lsv_clm_Interface_Export_ArticleImage_ArticleDescription1 = value
        End Set
    End Property

End Class
