' Holds the article master-record wording of the language options: captions for labels, text boxes
' and a checkbox as Text values, and list-view column headers, questions, messages and
' identification texts as plain Strings. Each property is an Overridable pass-through to its own
' backing field, with no validation, default or change notification, so whatever is assigned,
' Nothing and empty strings included, comes back unchanged. The System.ComponentModel attributes
' only steer design-time tools such as a PropertyGrid: Category sets the group, Description sets
' the help text and DesignerSerializationVisibility sets how a designer serializes the value.
' Properties may be set and read in any order.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' This is the only property here in the "RunningInputAsString" category, so a property browser
    ''' lists it apart from the Article entries. Unlike most captions that follow, it is a plain
    ''' String column header rather than a Text value.
    ''' </summary>
    <System.ComponentModel.Category("RunningInputAsString"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Fortlaufende Eingabe als Text - Datenauflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_RunningInputAsString As String
        Get
            ' Returns the stored header as it is. If nothing was ever assigned, the String field
            ' is Nothing, and the getter supplies no fallback caption.
            Return _lsv_clm_RunningInputAsString
        End Get
        Set(ByVal value As String)
            ' Accepts any value, including Nothing or an empty string, with no trimming or length
            ' check.
            _lsv_clm_RunningInputAsString = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the Text-typed label captions. DesignerSerializationVisibility.Content
    ''' makes a form designer write out the members of the Text value instead of treating the
    ''' property as a single reference to assign.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Headline As Text
        Get
            ' Hands back exactly the field value that was last assigned. The getter creates no
            ' copy and no default.
            Return _lbl_Article_Headline
        End Get
        Set(ByVal value As Text)
            ' Assigning replaces the whole stored value. No change event is raised here, so
            ' anything already showing the old caption has to read the property again to pick up
            ' the new one.
            _lbl_Article_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline caption for the identifier block of the article form. Like the other
    ''' Text captions, it is grouped under "Article" in a property browser.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Kennung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Identifier_Headline As Text
        Get
            ' Plain read of the backing field, with no lazy creation when the field is empty.
            Return _lbl_Article_Identifier_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Article_Identifier_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline caption for the list of deposited articles. It is stored and returned
    ''' without any processing.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Hinterlegte Artikel - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ShowDepositedArticle_Headline As Text
        Get
            ' Returns Nothing if the headline was never set, so callers should expect that case.
            Return _lbl_Article_ShowDepositedArticle_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_Article_ShowDepositedArticle_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This label caption is paired with txt_Article_Matchcode and lsv_clm_Article_Matchcode
    ''' further down. The three are independent fields, so changing one leaves the other two
    ''' untouched and consistent wording has to be kept by hand.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Matchcode As Text
        Get
            ' Returns the label caption only. The matchcode value of an article is not involved
            ' here.
            Return _lbl_Article_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_Article_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the distributor label caption. Its text-box and list-view counterparts,
    ''' txt_Article_Distributor and lsv_clm_Article_Distributor, are each kept in a separate field.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lieferant des Artikels' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Distributor As Text
        Get
            Return _lbl_Article_Distributor
        End Get
        Set(ByVal value As Text)
            _lbl_Article_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' This is the article-number label. The matching duplicate-number message
    ''' msg_Article_DoubleRecord_ArticleNumber and the identification text des_Article_ArticleNumber
    ''' are separate properties, so rewording one does not change the others.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Number As Text
        Get
            Return _lbl_Article_Number
        End Get
        Set(ByVal value As Text)
            _lbl_Article_Number = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the supplier's own article number. It is distinct from
    ''' lbl_Article_Number, and the two captions are stored in different fields.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Nummer des Lieferanten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DistributorArticleNumber As Text
        Get
            Return _lbl_Article_DistributorArticleNumber
        End Get
        Set(ByVal value As Text)
            _lbl_Article_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the article-code label. The duplicate warning for codes is a separate String,
    ''' msg_Article_DoubleRecord_ArticleCode.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Code' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Code As Text
        Get
            Return _lbl_Article_Code
        End Get
        Set(ByVal value As Text)
            _lbl_Article_Code = value
        End Set
    End Property

    ''' <summary>
    ''' This is only the caption shown next to the EAN value. No EAN format or check-digit
    ''' validation happens in this property.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - EAN - European Article Number)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_EAN As Text
        Get
            Return _lbl_Article_EAN
        End Get
        Set(ByVal value As Text)
            _lbl_Article_EAN = value
        End Set
    End Property

    ''' <summary>
    ''' This is the article-type caption. It is kept apart from the product-type caption below, even
    ''' though both describe a kind of classification.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikel-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ArticleType As Text
        Get
            Return _lbl_Article_ArticleType
        End Get
        Set(ByVal value As Text)
            _lbl_Article_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' This is the product-type caption, the last of the label captions before the text-box
    ''' captions start.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Waren-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProductType As Text
        Get
            Return _lbl_Article_ProductType
        End Get
        Set(ByVal value As Text)
            _lbl_Article_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' The text-box captions start here. They use the Text type like the labels, whereas the
    ''' list-view column headers further down are plain Strings.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Matchcode As Text
        Get
            ' Returns the stored caption for the matchcode text box without touching any entered
            ' matchcode.
            Return _txt_Article_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_Article_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the article's distributor. It is independent of
    ''' lbl_Article_Distributor.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lieferant des Artikels' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Distributor As Text
        Get
            Return _txt_Article_Distributor
        End Get
        Set(ByVal value As Text)
            _txt_Article_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the article number.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Number As Text
        Get
            Return _txt_Article_Number
        End Get
        Set(ByVal value As Text)
            _txt_Article_Number = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the supplier's article number.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Nummer des Lieferanten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DistributorArticleNumber As Text
        Get
            Return _txt_Article_DistributorArticleNumber
        End Get
        Set(ByVal value As Text)
            _txt_Article_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the article code.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Code' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Code As Text
        Get
            Return _txt_Article_Code
        End Get
        Set(ByVal value As Text)
            _txt_Article_Code = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the EAN. As with the label, only the caption is stored.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - EAN - European Article Number)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_EAN As Text
        Get
            Return _txt_Article_EAN
        End Get
        Set(ByVal value As Text)
            _txt_Article_EAN = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the article type.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikel-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ArticleType As Text
        Get
            Return _txt_Article_ArticleType
        End Get
        Set(ByVal value As Text)
            _txt_Article_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the product type.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Waren-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProductType As Text
        Get
            Return _txt_Article_ProductType
        End Get
        Set(ByVal value As Text)
            _txt_Article_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of five description text-box captions, numbered 1 to 5. Each has its own
    ''' field and a matching lsv_clm_Article_DescriptionN column header, so renaming caption 1
    ''' leaves captions 2 to 5 and the column headers unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Description1 As Text
        Get
            ' Returns description caption 1 exactly as assigned.
            Return _txt_Article_Description1
        End Get
        Set(ByVal value As Text)
            _txt_Article_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is description text-box caption 2. It follows the same pattern as caption 1, with a
    ''' separate field.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Description2 As Text
        Get
            Return _txt_Article_Description2
        End Get
        Set(ByVal value As Text)
            _txt_Article_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is description text-box caption 3.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Description3 As Text
        Get
            Return _txt_Article_Description3
        End Get
        Set(ByVal value As Text)
            _txt_Article_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' This is description text-box caption 4.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Description4 As Text
        Get
            Return _txt_Article_Description4
        End Get
        Set(ByVal value As Text)
            _txt_Article_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' This is description text-box caption 5, the last of the numbered description captions.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Artikelbezeichnung 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Description5 As Text
        Get
            Return _txt_Article_Description5
        End Get
        Set(ByVal value As Text)
            _txt_Article_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the checkbox caption for marking an article, the only checkbox caption among these
    ''' properties. Like the label and text-box captions, it is typed as Text.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Markierung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_Marking As Text
        Get
            ' Returns the checkbox caption. The checked state of an article is not held here.
            Return _chk_Article_Marking
        End Get
        Set(ByVal value As Text)
            _chk_Article_Marking = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view column headers start here. From this point they are plain Strings rather than
    ''' Text values, so each holds only the header caption itself.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Matchcode As String
        Get
            ' Returns the matchcode column header, or Nothing if it was never assigned.
            Return _lsv_clm_Article_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for description 1. The five description headers map one-to-one
    ''' onto the five description text-box captions above.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Description1 As String
        Get
            Return _lsv_clm_Article_Description1
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for description 2.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Description2 As String
        Get
            Return _lsv_clm_Article_Description2
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for description 3.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Description3 As String
        Get
            Return _lsv_clm_Article_Description3
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for description 4.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Description4 As String
        Get
            Return _lsv_clm_Article_Description4
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for description 5.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikelbezeichnung 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Description5 As String
        Get
            Return _lsv_clm_Article_Description5
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the article number. It is separate from both the label caption
    ''' and the text-box caption for the same field.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Number As String
        Get
            Return _lsv_clm_Article_Number
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Number = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the supplier's article number.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Nummer des Lieferanten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_DistributorArticleNumber As String
        Get
            Return _lsv_clm_Article_DistributorArticleNumber
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the article code.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Code' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Code As String
        Get
            Return _lsv_clm_Article_Code
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Code = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the EAN.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - EAN (European Article Number)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_EAN As String
        Get
            Return _lsv_clm_Article_EAN
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_EAN = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the article type.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ArticleType As String
        Get
            Return _lsv_clm_Article_ArticleType
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the product type.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Waren-Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProductType As String
        Get
            Return _lsv_clm_Article_ProductType
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the distributor of the article.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lieferant des Artikels' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Distributor As String
        Get
            Return _lsv_clm_Article_Distributor
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' This is the column header for the article ID. Unlike number or code, the ID has only a
    ''' column header among these properties and no label or text-box caption.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Artikel-ID' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ID As String
        Get
            Return _lsv_clm_Article_ID
        End Get
        Set(ByVal value As String)
            _lsv_clm_Article_ID = value
        End Set
    End Property

    ''' <summary>
    ''' The question and message texts start here. The Description declares #return# as a line-break
    ''' placeholder, and the setter stores the token literally. For example,
    ''' "Delete?#return#Really?" is kept as exactly those characters, so the code that shows the
    ''' question must replace the token itself.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Löschen des aktuellen Artikels' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Delete As String
        Get
            ' Returns the raw question with any #return# placeholders still in place.
            Return _msg_Article_Delete
        End Get
        Set(ByVal value As String)
            _msg_Article_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This is the question asked when copying an article, about whether option data should be
    ''' copied too. It follows the same #return# convention as the delete question.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Daten unter Optionen beim Kopieren des Artikels mitkopieren' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Copy As String
        Get
            ' The getter does no placeholder substitution, so the text comes back as it was
            ' entered.
            Return _msg_Article_Copy
        End Get
        Set(ByVal value As String)
            _msg_Article_Copy = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for an article number that already exists. It uses the #return#
    ''' placeholder, and the attribute block here is indented differently but works the same way.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Artikel-Nummer - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DoubleRecord_ArticleNumber As String
        Get
            Return _msg_Article_DoubleRecord_ArticleNumber
        End Get
        Set(ByVal value As String)
            _msg_Article_DoubleRecord_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a supplier article number that already exists. It is kept separate
    ''' from the own-number duplicate message, so the two can be worded differently.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lieferant Artikel-Nummer - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DoubleRecord_DistributorArticleNumber As String
        Get
            Return _msg_Article_DoubleRecord_DistributorArticleNumber
        End Get
        Set(ByVal value As String)
            _msg_Article_DoubleRecord_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for an article code that already exists, the third of the
    ''' duplicate-record messages.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Artikel-Code - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DoubleRecord_ArticleCode As String
        Get
            Return _msg_Article_DoubleRecord_ArticleCode
        End Get
        Set(ByVal value As String)
            _msg_Article_DoubleRecord_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' The category changes to "Article_Set" here, so this message and the next three appear in a
    ''' separate property-browser group from the other Article messages. This one tells the user
    ''' that additional distributors are not possible when the article is not sold exclusively.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Keine ausschließlicher Verkaufsware - Zusätzliche Lieferanten nicht möglich' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_NoArticleOnlyForSale As String
        Get
            Return _msg_Article_NoArticleOnlyForSale
        End Get
        Set(ByVal value As String)
            _msg_Article_NoArticleOnlyForSale = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a distributor that is already linked to the article. It is stored
    ''' verbatim with any #return# tokens.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lieferant existiert bereits beim Artikel' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Article_DistributorExist As String
        Get
            Return _msg_Article_Article_DistributorExist
        End Get
        Set(ByVal value As String)
            _msg_Article_Article_DistributorExist = value
        End Set
    End Property

    ''' <summary>
    ''' This message declares two placeholders, #return# and #matchcode#. For example, "Print
    ''' product labels for #matchcode#?" stays unchanged in the field. Putting in the article's
    ''' matchcode, say "ABC-1" to give "Print product labels for ABC-1?", has to happen wherever the
    ''' question is displayed.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Abfrage ob Produkt-Etiketten gedruckt werden sollen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch" & vbNewLine &
                                       "Platzhalter #matchcode# - für Artikel-Matchcode"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductLabelPrint As String
        Get
            ' Returns the template with both placeholders unresolved.
            Return _msg_Article_ProductLabelPrint
        End Get
        Set(ByVal value As String)
            _msg_Article_ProductLabelPrint = value
        End Set
    End Property

    ''' <summary>
    ''' This is the serial-number label question. It uses the same #return# and #matchcode#
    ''' placeholders as the product-label question, so any substitution done for one should be done
    ''' the same way for the other.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Abfrage ob Seriennummer-Etiketten gedruckt werden sollen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch" & vbNewLine &
                                       "Platzhalter #matchcode# - für Artikel-Matchcode"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_SerialLabelPrint As String
        Get
            ' Returns the serial-label template unresolved, as with the product-label one.
            Return _msg_Article_SerialLabelPrint
        End Get
        Set(ByVal value As String)
            _msg_Article_SerialLabelPrint = value
        End Set
    End Property

    ''' <summary>
    ''' The identification texts start here and, unlike every other property above, they have no
    ''' DesignerSerializationVisibility attribute. The designer therefore uses the default Visible
    ''' mode for them.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
     System.ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Identifikation' an.")>
    Public Overridable Property des_Article_IdentNumber As String
        Get
            ' Returns the identification text as stored. Nothing is returned if it was never set.
            Return _des_Article_IdentNumber
        End Get
        Set(ByVal value As String)
            _des_Article_IdentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the identification text for the article number. It is separate from the label,
    ''' text-box and column captions for the same field.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
    System.ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Artikel-Nummer' an.")>
    Public Overridable Property des_Article_ArticleNumber As String
        Get
            Return _des_Article_ArticleNumber
        End Get
        Set(ByVal value As String)
            _des_Article_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the identification text for the supplier's article number, the last property here.
    ''' It follows the same default serialization as the other two identification texts.
    ''' </summary>
    <System.ComponentModel.Category("Article"),
    System.ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Lieferant Artikel-Nummer' an.")>
    Public Overridable Property des_Article_ArticleNumberDistributor As String
        Get
            Return _des_Article_ArticleNumberDistributor
        End Get
        Set(ByVal value As String)
            ' Stores the value with no validation, so an empty string or Nothing is accepted and
            ' later returned unchanged.
            _des_Article_ArticleNumberDistributor = value
        End Set
    End Property

End Class
