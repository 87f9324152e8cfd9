#Region "Imports"

Imports System.ComponentModel

#End Region

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Properties - ListViewHeadline"

    ''' <summary>
    ''' The captions in this class are plain String properties grouped for a property grid. None
    ''' of them has an Implements clause, so none of them fulfils a member of iLanguage_KanBan.
    ''' Code that holds the object only through that interface cannot reach these captions. Each
    ''' caption needs its own backing field, and every property here reads and writes only that
    ''' field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Art' an.")>
    Public Overridable Property ListViewHeadlineSearchArticleType_1Normal As String
        Get
            ' The getter returns exactly what was last stored. It applies no default, no
            ' fallback to another language and no fallback to the property name.
            Return ListViewHeadlineSearchArticleType_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores any value without checks, including Nothing and an empty
            ' string. It raises no change event, so anything already showing this heading must
            ' read the property again to show a new value.
            ListViewHeadlineSearchArticleType_1Normal_Private = value
        End Set
    End Property


#End Region

#Region "Properties - ListViewHeadline - Article Type - 1 - Normal"

    ''' <summary>
    ''' The category text must be spelled exactly "ListViewHeadline". The property grid groups
    ''' entries by this literal, so a different spelling opens a separate group.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Waren-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchProductType_1Normal As String
        Get
            ' Reads the product-type heading from its own field. The article-type heading above
            ' keeps a separate field, so setting one heading leaves the other unchanged.
            Return ListViewHeadlineSearchProductType_1Normal_Private
        End Get
        Set(value As String)
            ' The setter replaces the whole value. Assigning "Type" after "Art" leaves "Type"
            ' stored, with no merge or append, and the next read returns "Type".
            ListViewHeadlineSearchProductType_1Normal_Private = value
        End Set
    End Property


#End Region

#Region "Properties - ListViewHeadline - Article - Stock"

    ''' <summary>
    ''' Only the lsv_clm_ captions carry DesignerSerializationVisibility.Content; the
    ''' ListViewHeadline..._1Normal captions have no such attribute. This attribute only steers
    ''' design-time code serialization and does not change how the property grid shows the
    ''' entry. When adding a column, mark it the same way as the others in its group.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - Lagerbewegung ja/nein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_IsStockMovement As String
        Get
            ' The lsv_clm_ captions keep their value in a field named with a leading
            ' underscore. The ListViewHeadline captions use a field ending in _Private
            ' instead. A new caption should follow the pattern of the group it joins, so the
            ' field name can be derived from the property name.
            Return _lsv_clm_ArticleSearch_IsStockMovement
        End Get
        Set(value As String)
            ' The assignment writes the same underscore field that the getter above reads. If the
            ' two names ever differed, a value set here would not come back from the getter.
            _lsv_clm_ArticleSearch_IsStockMovement = value
        End Set
    End Property


    ''' <summary>
    ''' This caption and the stock-movement caption above both belong to the article search columns.
    ''' A property grid with its default categorized-alphabetical sorting lists them by name inside
    ''' the "ListViewHeadline" group, not in source order.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - IST-Bestand über alle Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_ActualStock As String
        Get
            ' A String is immutable, so returning the stored reference lets no caller change the
            ' caption in place. A new caption has to go through the setter.
            Return _lsv_clm_ArticleSearch_ActualStock
        End Get
        Set(value As String)
            ' No trimming happens here. A value " IST " with surrounding spaces is stored as given
            ' and later returned with both spaces intact.
            _lsv_clm_ArticleSearch_ActualStock = value
        End Set
    End Property


    ''' <summary>
    ''' The available-stock caption over all warehouses is the counterpart to the actual-stock
    ''' caption above. Each has its own field, so the two column texts can differ freely.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - Verfügbare-Bestand über alle Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_AvailableStock As String
        Get
            ' The field is returned unmodified. Reading twice with no set in between gives the
            ' same String instance both times.
            Return _lsv_clm_ArticleSearch_AvailableStock
        End Get
        Set(value As String)
            ' Nothing is accepted like any other value. After Nothing is set, the getter returns
            ' Nothing, so code that concatenates or measures this caption has to allow for it.
            _lsv_clm_ArticleSearch_AvailableStock = value
        End Set
    End Property


    ''' <summary>
    ''' The standard-warehouse captions start here: one for the article's standard warehouse, then
    ''' actual and available stock for that warehouse. They parallel the all-warehouse pair above.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - Standard-Lager des Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_StockStandard As String
        Get
            ' The getter body is a single return of the field, so reading this caption has no side
            ' effect on any other caption.
            Return _lsv_clm_ArticleSearch_StockStandard
        End Get
        Set(value As String)
            ' The setter writes no other field. Setting the standard-warehouse caption does not
            ' touch the all-warehouse stock captions above.
            _lsv_clm_ArticleSearch_StockStandard = value
        End Set
    End Property


    ''' <summary>
    ''' The actual stock of the standard warehouse gets a caption separate from the actual stock
    ''' over all warehouses. A list showing both columns can label them differently.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - IST-Bestand des Standard-Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_ActualStockStandard As String
        Get
            ' The value comes straight from the field. Until the setter runs, the getter yields
            ' whatever initial value the field holds, since nothing in this property assigns one.
            Return _lsv_clm_ArticleSearch_ActualStockStandard
        End Get
        Set(value As String)
            ' There is no length limit. A caption of several hundred characters is stored whole
            ' and returned whole.
            _lsv_clm_ArticleSearch_ActualStockStandard = value
        End Set
    End Property


    ''' <summary>
    ''' The grid shows the Description text in its help area when this entry is selected. Editing
    ''' that text changes what the grid displays, not the stored caption.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - Verfügbare-Bestand über alle Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_AvailableStockStandard As String
        Get
            ' The getter holds no cached or derived value. It reads the field at the moment of the
            ' call, so a set just before is seen at once.
            Return _lsv_clm_ArticleSearch_AvailableStockStandard
        End Get
        Set(value As String)
            ' Repeated sets are allowed; the last write wins. Setting "A" and then "B" leaves "B",
            ' and no earlier value is kept.
            _lsv_clm_ArticleSearch_AvailableStockStandard = value
        End Set
    End Property




    ''' <summary>
    ''' The material-group caption closes the article-search column set. Like the others in that
    ''' group, it uses an underscore field and carries the serialization attribute.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Artikel - Standard-Warengruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleSearch_MaterialGroup_Standard As String
        Get
            ' The getter reads only this material-group field and no stock field, so the captions
            ' in this group do not depend on one another.
            Return _lsv_clm_ArticleSearch_MaterialGroup_Standard
        End Get
        Set(value As String)
            ' An empty string is stored as an empty string, not turned into Nothing. The getter
            ' then returns "" rather than Nothing.
            _lsv_clm_ArticleSearch_MaterialGroup_Standard = value
        End Set
    End Property


#End Region

#Region "Properties - ListViewHeadline - Report - 1 - Normal"

    ''' <summary>
    ''' The captions are Overridable, so a derived class can replace the getter or the setter. A
    ''' caller using the base type then runs the derived accessor and may read back something
    ''' other than the stored field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Listen' an.")>
    Public Overridable Property ListViewHeadlineSearchReport_1Normal As String
        Get
            ' Returns the list heading used in the report search option. The description heading
            ' that follows keeps its own field.
            Return ListViewHeadlineSearchReport_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the report heading leaves the report-description heading as it was. The two
            ' are written separately, in any order.
            ListViewHeadlineSearchReport_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The description text is a compile-time constant in German. It stays German whatever
    ''' caption language is loaded into the properties. Only the property values are meant to be
    ''' translated.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Listenbeschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDescription_1Normal As String
        Get
            ' The description heading is read from its own _Private field. It is not built from
            ' the report heading above by appending text.
            Return ListViewHeadlineSearchReportDescription_1Normal_Private
        End Get
        Set(value As String)
            ' The setter accepts whatever text is given, including a value equal to the report
            ' heading. No uniqueness among captions is enforced.
            ListViewHeadlineSearchReportDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The letter/fax template heading belongs to the same search-option family as the report
    ''' heading. The grid's help text tells the two apart, not a separate category.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Brief/Fax Vorlage' an.")>
    Public Overridable Property ListViewHeadlineSearchTextProcessing_1Normal As String
        Get
            ' A read returns exactly the text last assigned to the letter/fax template heading
            ' field.
            Return ListViewHeadlineSearchTextProcessing_1Normal_Private
        End Get
        Set(value As String)
            ' Assigning here changes only the template heading. The letter/fax description heading
            ' below is unaffected.
            ListViewHeadlineSearchTextProcessing_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The letter/fax description heading pairs with the template heading above. Each has its own
    ''' property and field, so each can be translated separately.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Brief/Fax Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchTextProcessingDescription_1Normal As String
        Get
            ' The getter applies no formatting such as case changes. "brief/fax" set in lower case
            ' is returned in lower case.
            Return ListViewHeadlineSearchTextProcessingDescription_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored as given, so line breaks inside the text are kept and come back
            ' unchanged from the getter.
            ListViewHeadlineSearchTextProcessingDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The server-TAPI heading is a plain caption like the others. Nothing in the property ties it
    ''' to any telephony setting.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Server-Tapi' an.")>
    Public Overridable Property ListViewHeadlineSearchCtiServerTapi_1Normal As String
        Get
            ' Reading this heading has no effect on other state, and the read can be repeated
            ' without changing the stored value.
            Return ListViewHeadlineSearchCtiServerTapi_1Normal_Private
        End Get
        Set(value As String)
            ' The setter replaces the heading with no event raised. A list already built with the
            ' old heading keeps showing it.
            ListViewHeadlineSearchCtiServerTapi_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The document-note heading has its own field. It does not share storage with the report-list
    ''' document-name heading further down.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Beleg-Merkmal' an.")>
    Public Overridable Property ListViewHeadlineSearchDocumentNote_1Normal As String
        Get
            ' The field is read and returned, with no lookup by key or language code.
            Return ListViewHeadlineSearchDocumentNote_1Normal_Private
        End Get
        Set(value As String)
            ' Any previous value is replaced. With "Merkmal" stored, assigning "Note" leaves
            ' "Note".
            ListViewHeadlineSearchDocumentNote_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The user-matchcode heading is stored separately from the newsletter matchcode column caption
    ''' later on. Both can say "Matchcode" yet change independently.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mitarbeiter-Matchcode' an.")>
    Public Overridable Property ListViewHeadlineSearchUserMatchcode_1Normal As String
        Get
            ' A direct field read; no value is computed from the user or the machine.
            Return ListViewHeadlineSearchUserMatchcode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchUserMatchcode_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The computer-name heading is only a caption text. The getter and setter never query the
    ''' machine name.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Computer-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchComputerName_1Normal As String
        Get
            ' Returns the stored heading unchanged, including Nothing when Nothing was set.
            Return ListViewHeadlineSearchComputerName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchComputerName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' List name, list description, document name and document description form the next
    ''' search-option group. Each is a separate property with its own field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Listen-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListName_1Normal As String
        Get
            ' Reads the list-name heading. The earlier report heading uses a different field, even
            ' though both relate to lists.
            Return ListViewHeadlineSearchReportListName_1Normal_Private
        End Get
        Set(value As String)
            ' The setter writes the list-name field and no other, so translating one list heading
            ' cannot overwrite the other.
            ListViewHeadlineSearchReportListName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This list-description heading and the earlier report-description heading are two properties
    ''' with two fields. Setting one leaves the other as it was.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Listen-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListDescription_1Normal As String
        Get
            ' The value comes back exactly as stored; no suffix or prefix is added.
            Return ListViewHeadlineSearchReportListDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportListDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The document-name heading of the report list is paired with its document-description heading
    ''' below.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Beleg-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListDocumentName_1Normal As String
        Get
            ' A direct read of the document-name field, with no fallback to the list-name heading
            ' when it is empty.
            Return ListViewHeadlineSearchReportListDocumentName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportListDocumentName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The document-description heading completes the report-list document pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Beleg-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListDocumentDescription_1Normal As String
        Get
            ' Returns the stored text, which may be Nothing, an empty string or any other string
            ' set earlier.
            Return ListViewHeadlineSearchReportListDocumentDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportListDocumentDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This caption is worded for label views but sits in the same "ListViewHeadline" grid
    ''' group as the list-view captions. The grid groups by the Category value, not by the
    ''' wording of the description.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Label-View Elemente im Bereich 'Suchoption - Etiketten-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportLabelName_1Normal As String
        Get
            ' Returns the label-name heading from its own field, separate from the list-name
            ' heading.
            Return ListViewHeadlineSearchReportLabelName_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the label name does not set the label description. Both have to be assigned
            ' to fill the pair.
            ListViewHeadlineSearchReportLabelName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The label-description heading is the second half of the label Name/Description pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Label-View Elemente im Bereich 'Suchoption - Etiketten-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportLabelDescription_1Normal As String
        Get
            ' Read with no side effect, so property-grid refreshes can call it any number of
            ' times.
            Return ListViewHeadlineSearchReportLabelDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportLabelDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Document, template, newsletter, dunning-letter and marking captions come in
    ''' Name/Description pairs. A new search area usually needs both properties, each with its
    ''' own backing field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Document-View Elemente im Bereich 'Suchoption - Dokument-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDocumentName_1Normal As String
        Get
            ' Returns the document-name heading. Despite the similar name, it is a different field
            ' from the report-list document-name heading above.
            Return ListViewHeadlineSearchReportDocumentName_1Normal_Private
        End Get
        Set(value As String)
            ' The write goes only to the document-name field.
            ' ListViewHeadlineSearchReportListDocumentName_1Normal keeps its own value.
            ListViewHeadlineSearchReportDocumentName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The document-description heading pairs with the document name above it.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Document-View Elemente im Bereich 'Suchoption - Dokument-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDocumentDescription_1Normal As String
        Get
            ' The stored description heading is returned as is.
            Return ListViewHeadlineSearchReportDocumentDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDocumentDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Template name and template description start the next Name/Description pair, separate from
    ''' the letter/fax template heading earlier.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Template-View Elemente im Bereich 'Suchoption - Vorlage-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportTemplateName_1Normal As String
        Get
            ' Reads the template-name field, which the letter/fax template heading does not share.
            Return ListViewHeadlineSearchReportTemplateName_1Normal_Private
        End Get
        Set(value As String)
            ' Assigning the template name leaves the template description unchanged; the two are
            ' set independently.
            ListViewHeadlineSearchReportTemplateName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The template-description heading closes the template pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Template-View Elemente im Bereich 'Suchoption - Vorlage-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportTemplateDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchReportTemplateDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportTemplateDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The newsletter name and description headings form a pair. They are separate from the
    ''' newsletter additional-selection column captions at the end of the class.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Newsletter-View Elemente im Bereich 'Suchoption - Newsletter-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportNewsletterName_1Normal As String
        Get
            ' Returns the newsletter-name heading field with no transformation.
            Return ListViewHeadlineSearchReportNewsletterName_1Normal_Private
        End Get
        Set(value As String)
            ' This setter does not touch the newsletter additional-selection captions, although
            ' they share the word "Newsletter".
            ListViewHeadlineSearchReportNewsletterName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The newsletter-description heading is the second member of the newsletter pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Newsletter-View Elemente im Bereich 'Suchoption - Newsletter-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportNewsletterDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchReportNewsletterDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportNewsletterDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The dunning-letter name and description headings follow the same pair pattern as the
    ''' newsletter headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für DunningLetter-View Elemente im Bereich 'Suchoption - Mahnung-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDunningLetterName_1Normal As String
        Get
            ' Reads the dunning-letter name field directly.
            Return ListViewHeadlineSearchReportDunningLetterName_1Normal_Private
        End Get
        Set(value As String)
            ' Replacing the dunning-letter name heading leaves its use-date and use-user headings
            ' below untouched.
            ListViewHeadlineSearchReportDunningLetterName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The dunning-letter description heading completes its Name/Description pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für DunningLetter-View Elemente im Bereich 'Suchoption - Mahnung-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDunningLetterDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchReportDunningLetterDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDunningLetterDescription_1Normal_Private = value
        End Set
    End Property


#End Region

#Region "Properties - Additional Selection"

#Region "Properties - Additional Selection - Article-Booking - Name/Description"

    ''' <summary>
    ''' These two captions are in the "AdditionalSelection" grid group even though they also
    ''' head list-view columns. Moving a caption to the other group needs only a change of the
    ''' Category string, not of its name or field.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Report - Artikel-Buchung - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SearchReport_ArticleBooking_Name As String
        Get
            ' The article-booking name caption lives in an underscore field, following the
            ' lsv_clm_ naming, not the _Private naming of the headings above.
            Return _lsv_clm_SearchReport_ArticleBooking_Name
        End Get
        Set(value As String)
            ' The setter stores the booking-name caption as given. The description caption below
            ' is a separate field.
            _lsv_clm_SearchReport_ArticleBooking_Name = value
        End Set
    End Property


    ''' <summary>
    ''' The article-booking description caption pairs with the name caption above, both in the
    ''' "AdditionalSelection" group.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Report - Artikel-Buchung - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SearchReport_ArticleBooking_Description As String
        Get
            ' Returns the booking-description field with no fallback to the booking name.
            Return _lsv_clm_SearchReport_ArticleBooking_Description
        End Get
        Set(value As String)
            _lsv_clm_SearchReport_ArticleBooking_Description = value
        End Set
    End Property

#End Region

#End Region

#Region "Properties - ListViewHeadline - Report-Use - 1 - Normal"

    ''' <summary>
    ''' Each report kind has a pair of captions, one for the "run on" column and one for the
    ''' "run by" column. The pattern covers lists, labels, letter/fax documents, newsletters,
    ''' dunning letters and markings. Adding a kind means adding both captions so the two
    ''' columns stay paired.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Liste ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListUseDate_1Normal As String
        Get
            ' The list "run on" heading is a caption only. Nothing here formats or stores a date
            ' value.
            Return ListViewHeadlineSearchReportListUseDate_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the date heading does not set the matching user heading. Both have to be
            ' assigned to keep the pair in step.
            ListViewHeadlineSearchReportListUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The list "run by" heading completes the list pair of the use columns.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Liste ausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportListUseUser_1Normal As String
        Get
            ' Reads the list-use-user field, which is separate from the user-matchcode heading
            ' earlier.
            Return ListViewHeadlineSearchReportListUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportListUseUser_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The label use pair follows the same date-then-user order as the list pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Etikett ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportLabelUseDate_1Normal As String
        Get
            ' Returns the label "run on" heading unchanged.
            Return ListViewHeadlineSearchReportLabelUseDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportLabelUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The label "run by" heading is the second half of the label use pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Etikett ausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportLabelUseUser_1Normal As String
        Get
            Return ListViewHeadlineSearchReportLabelUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportLabelUseUser_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The letter/fax use pair uses the Document name stem, the same stem as the document
    ''' Name/Description headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Brief/Fax ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDocumentUseDate_1Normal As String
        Get
            ' A direct read of the document use-date field.
            Return ListViewHeadlineSearchReportDocumentUseDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDocumentUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The letter/fax "run by" heading completes its pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Brief/Fax ausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDocumentUseUser_1Normal As String
        Get
            Return ListViewHeadlineSearchReportDocumentUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDocumentUseUser_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The newsletter use pair follows, again as separate date and user headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Newsletter ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportNewsletterUseDate_1Normal As String
        Get
            ' Returns the stored newsletter use-date heading.
            Return ListViewHeadlineSearchReportNewsletterUseDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportNewsletterUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The newsletter "run by" heading completes its pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Newsletter ausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportNewsletterUseUser_1Normal As String
        Get
            Return ListViewHeadlineSearchReportNewsletterUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportNewsletterUseUser_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The dunning-letter use pair follows the same date-then-user pattern.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mahnung ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDunningLetterUseDate_1Normal As String
        Get
            ' Reads the dunning-letter use-date field as stored.
            Return ListViewHeadlineSearchReportDunningLetterUseDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDunningLetterUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The dunning-letter "run by" heading completes its pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mahnungausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportDunningLetterUseUser_1Normal As String
        Get
            ' Returns the stored dunning-letter use-user heading, exactly as last set.
            Return ListViewHeadlineSearchReportDunningLetterUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportDunningLetterUseUser_1Normal_Private = value
        End Set
    End Property


#End Region

#Region "Properties - Marking - 1 - Normal"


    ''' <summary>
    ''' #Region blocks only fold text in the editor. Placing a caption under a region with
    ''' another name changes neither its grid group nor its behaviour. Only the Category
    ''' attribute decides where it appears.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Variablen-Auswahl' an.")>
    Public Overridable Property ListViewHeadlineVariableSelection_1Normal As String
        Get
            ' The variable-selection heading is not a search option, yet it shares the
            ' "ListViewHeadline" group with the search headings.
            Return ListViewHeadlineVariableSelection_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the variable-selection heading affects none of the marking headings that
            ' follow.
            ListViewHeadlineVariableSelection_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The marking name and description headings form the marking Name/Description pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Marking-View Elemente im Bereich 'Suchoption - Markierungs-Name' an.")>
    Public Overridable Property ListViewHeadlineSearchReportMarkingName_1Normal As String
        Get
            ' Reads the marking-name field directly.
            Return ListViewHeadlineSearchReportMarkingName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportMarkingName_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The marking-description heading completes the marking pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für Marking-View Elemente im Bereich 'Suchoption - Markierungs-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineSearchReportMarkingDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchReportMarkingDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportMarkingDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The marking use pair mirrors the other use pairs: a date heading, then a user heading.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Markierungs ausgeführt am' an.")>
    Public Overridable Property ListViewHeadlineSearchReportMarkingUseDate_1Normal As String
        Get
            ' Returns the marking use-date heading as stored.
            Return ListViewHeadlineSearchReportMarkingUseDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportMarkingUseDate_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The marking "run by" heading completes the marking use pair.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Markierungs ausgeführt von' an.")>
    Public Overridable Property ListViewHeadlineSearchReportMarkingUseUser_1Normal As String
        Get
            Return ListViewHeadlineSearchReportMarkingUseUser_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReportMarkingUseUser_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The marking-article heading stands on its own, outside the marking Name/Description and use
    ''' pairs.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Markierung (Artikel)' an.")>
    Public Overridable Property ListViewHeadlineSearchMarkingArticle_1Normal As String
        Get
            ' Reads the marking-article field, which is separate from the marking-name field.
            Return ListViewHeadlineSearchMarkingArticle_1Normal_Private
        End Get
        Set(value As String)
            ' The setter writes only this field, so the marking pairs above keep their values.
            ListViewHeadlineSearchMarkingArticle_1Normal_Private = value
        End Set
    End Property


#End Region

#Region "Properties - Additional Selection - Newsletter"

    ''' <summary>
    ''' The newsletter additional-selection captions are separate properties per column.
    ''' Company1 to Company3 are three independent properties, not an indexed list. An extra
    ''' company line needs its own property and field.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_EMailAddress As String
        Get
            ' Returns the e-mail column caption, not an e-mail address. The property holds header
            ' text only.
            Return _lsv_clm_AdditionalSelection_Newsletter_EMailAddress
        End Get
        Set(value As String)
            ' The caption is stored with no format check; any string, including one with no "@",
            ' is accepted.
            _lsv_clm_AdditionalSelection_Newsletter_EMailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Renaming any of these public properties breaks code that refers to them by name. It also
    ''' breaks any designer-generated code that refers to them by name, because nothing here
    ''' maps the old name to the new one.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Matchcode As String
        Get
            ' Reads the newsletter matchcode caption field, which is separate from the
            ' user-matchcode heading.
            Return _lsv_clm_AdditionalSelection_Newsletter_Matchcode
        End Get
        Set(value As String)
            ' Replacing the matchcode caption does not affect the company captions that follow.
            _lsv_clm_AdditionalSelection_Newsletter_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Company1 starts the three company-line captions, each bound to its own numbered field.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Firmenbezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Company1 As String
        Get
            ' Returns the Company1 field. A copied property must also change this number, or it
            ' would read another line's caption.
            Return _lsv_clm_AdditionalSelection_Newsletter_Company1
        End Get
        Set(value As String)
            ' The Company1 setter must write the same numbered field its getter reads. If it wrote
            ' Company2's field, a set here would change the Company2 column.
            _lsv_clm_AdditionalSelection_Newsletter_Company1 = value
        End Set
    End Property

    ''' <summary>
    ''' Company2 is the second company-line caption, parallel to Company1 and Company3.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Firmenbezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Company2 As String
        Get
            ' Reads only the Company2 field.
            Return _lsv_clm_AdditionalSelection_Newsletter_Company2
        End Get
        Set(value As String)
            _lsv_clm_AdditionalSelection_Newsletter_Company2 = value
        End Set
    End Property

    ''' <summary>
    ''' Company3 is the last of the company-line captions.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Firmenbezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Company3 As String
        Get
            ' Returns the Company3 field; no property here derives it from Company1 or Company2.
            Return _lsv_clm_AdditionalSelection_Newsletter_Company3
        End Get
        Set(value As String)
            _lsv_clm_AdditionalSelection_Newsletter_Company3 = value
        End Set
    End Property


    ''' <summary>
    ''' The street caption follows the company lines in the newsletter column set.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - Straße' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_Street As String
        Get
            ' Returns the street caption as stored.
            Return _lsv_clm_AdditionalSelection_Newsletter_Street
        End Get
        Set(value As String)
            _lsv_clm_AdditionalSelection_Newsletter_Street = value
        End Set
    End Property


    ''' <summary>
    ''' The post-code caption is the last newsletter additional-selection column caption.
    ''' </summary>
    <Category("AdditionalSelection")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Nachselektion - Newsletter - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_AdditionalSelection_Newsletter_PostCode As String
        Get
            ' Reads the post-code caption field directly, with no lookup by country or format.
            Return _lsv_clm_AdditionalSelection_Newsletter_PostCode
        End Get
        Set(value As String)
            ' The value is stored as given, and a later read returns the same text.
            _lsv_clm_AdditionalSelection_Newsletter_PostCode = value
        End Set
    End Property

#End Region

End Class
