Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Article_FastInput"

    ''' <summary>
    ''' Every property in this region follows one pattern: Category sets the property-grid group and
    ''' Description fills the grid's help pane. The Category string must match exactly, because a
    ''' single differing character creates a separate group in the grid.
    ''' DesignerSerializationVisibility.Content makes the designer serialize the members of the
    ''' returned Text object, not a reference to it. Because the property is Overridable, a derived
    ''' class can replace the getter or setter, and the grid then shows the derived behavior.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Description5 As Text
        Get
            ' The getter returns whatever was last assigned. No default is created here, so this
            ' can be Nothing if no assignment has happened yet.
            Return _lbl_Article_FastInput_Description5
        End Get
        Set(value As Text)
            ' The setter stores the value exactly as given, with no check. Nothing is accepted and
            ' replaces the current caption, so callers that read this property must handle Nothing
            ' themselves.
            _lbl_Article_FastInput_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' The Description argument is a fixed German constant naming the matchcode field of the
    ''' article quick-entry screen. It reaches only the grid's help pane, so editing it never
    ''' changes the caption text held in _lbl_Article_FastInput_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Matchcode As Text
        Get
            ' The property is Overridable, so a read through a LanguageOptions reference goes to a
            ' derived override if one exists, and that override need not read this backing field
            ' at all.
            Return _lbl_Article_FastInput_Matchcode
        End Get
        Set(value As Text)
            ' No event or notification is raised on assignment. A screen that already copied the
            ' old matchcode caption keeps showing it until it reads the property again.
            _lbl_Article_FastInput_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The grid's alphabetical view sorts by member name, so the lbl_ prefix keeps all label
    ''' captions together there. The categorized view groups by the Category string instead, so
    ''' renaming a member moves it only in the alphabetical view.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ArticleNumber As Text
        Get
            ' The getter does no lookup by language or culture. Whichever Text object was last
            ' stored in _lbl_Article_FastInput_ArticleNumber is returned unchanged.
            Return _lbl_Article_FastInput_ArticleNumber
        End Get
        Set(value As Text)
            ' The assignment is a single field write with no locking. If one thread sets captions
            ' while a form reads them on another, this code gives no ordering guarantee.
            _lbl_Article_FastInput_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the supplier's article number, and it is kept apart from
    ''' lbl_Article_FastInput_ArticleNumber. Each has its own backing field, so translating one
    ''' leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Nummer des Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_DistributorArticleNumber As Text
        Get
            ' Returns _lbl_Article_FastInput_DistributorArticleNumber directly. If this caption
            ' has not been set, the getter does not fall back to the article-number caption.
            Return _lbl_Article_FastInput_DistributorArticleNumber
        End Get
        Set(value As Text)
            ' The setter does not compare the value with other properties, so the same Text value
            ' can be assigned here and to lbl_Article_FastInput_ArticleNumber. Duplicate captions
            ' across properties are accepted.
            _lbl_Article_FastInput_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The help pane calls this field the barcode ('Strichcode'), but the member is named
    ''' ArticleCode. Code and designer output use only the member name, so search for ArticleCode
    ''' when tracing where this caption is read.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Strichcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ArticleCode As Text
        Get
            Return _lbl_Article_FastInput_ArticleCode
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' The article-type caption and the goods-type caption below are two separate members with
    ''' separate backing fields. Their help texts differ only in 'Artikel-Type' versus 'Waren-Type',
    ''' so check which one is meant before editing a translation.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ArticleType As Text
        Get
            Return _lbl_Article_FastInput_ArticleType
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' The help text calls this the goods type ('Waren-Type'). It is stored in
    ''' _lbl_Article_FastInput_ProductType and is not read or written by the ArticleType members
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Waren-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ProductType As Text
        Get
            Return _lbl_Article_FastInput_ProductType
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' The member name says Distributor, while the German help text says 'Lieferant'. Translators
    ''' see the help text and maintainers see the name, but both refer to the same quick-entry
    ''' field.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Distributor As Text
        Get
            Return _lbl_Article_FastInput_Distributor
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Only the caption for the VAT-rate field ('MwSt-Satz') is stored here. This class neither
    ''' holds nor checks the rate itself, so number formatting belongs to whatever fills the field.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - MwSt-Satz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_SalesTax As Text
        Get
            Return _lbl_Article_FastInput_SalesTax
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' The three price captions (net purchase price, sales cost price, gross sales price) are
    ''' independent, and none is built from another. A translation set must assign all three, or any
    ''' one left unassigned keeps whatever its field already held.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - E.K.-Nettopreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_BaseNetPrice As Text
        Get
            Return _lbl_Article_FastInput_BaseNetPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_BaseNetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The grid's default categorized view sorts entries alphabetically within a group. Its
    ''' position between the net and gross price captions in this source therefore has no effect on
    ''' where it appears in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - V.K.-Einstandspreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_SalesCostPrice As Text
        Get
            Return _lbl_Article_FastInput_SalesCostPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesCostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' In that sorted view the gross sales price caption appears among the other
    ''' lbl_Article_FastInput_S… members. Reordering properties in this file does not change the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - V.K.-Bruttopreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_SalesGrossPrice As Text
        Get
            Return _lbl_Article_FastInput_SalesGrossPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesGrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Image-name caption for the quick-entry screen, held in _lbl_Article_FastInput_ImageName. Its
    ''' accessors never read the image screen's own name caption.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bildname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ImageName As Text
        Get
            Return _lbl_Article_FastInput_ImageName
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other captions here, this image-description caption is typed Text. The grid
    ''' therefore offers whatever editor is available for the Text type, not a plain string box.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bildbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ImageDescription As Text
        Get
            Return _lbl_Article_FastInput_ImageDescription
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' The help text calls this the label for shop use ('Shop-Verwendung'). The property holds
    ''' caption text only and stores no flag for whether an article is used in the shop.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Shop-Verwendung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_ShopActive As Text
        Get
            Return _lbl_Article_FastInput_ShopActive
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' The help text says image selection ('Bild-Auswahl'), but the member name says Icon. This
    ''' caption and the remove caption below are separate, so one can be set while the other is
    ''' still unassigned.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bild-Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_IconSelection As Text
        Get
            Return _lbl_Article_FastInput_IconSelection
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_IconSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for removing the image ('Bild entfernen'), held in
    ''' _lbl_Article_FastInput_IconRemove. The code does not link it to the selection caption above.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bild entfernen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_IconRemove As Text
        Get
            Return _lbl_Article_FastInput_IconRemove
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_IconRemove = value
        End Set
    End Property

    ''' <summary>
    ''' The stock caption ('Lager') is the only member with the Stock suffix in this region; it has
    ''' no txt_ or chk_ member with the same suffix. There is therefore one place to translate it.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Lager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Stock As Text
        Get
            Return _lbl_Article_FastInput_Stock
        End Get
        Set(value As Text)
            ' In Visual Basic an overriding property must match the read-write form of the
            ' property it overrides. A derived class overriding this caption must therefore
            ' declare both Get and Set.
            _lbl_Article_FastInput_Stock = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ properties below use the same keys as the lbl_ properties above, but they are
    ''' separate members with their own backing fields. Changing the label caption for a field does
    ''' not change the text box caption for that field, and the reverse is also true.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Description1 As Text
        Get
            ' The first of the five numbered text-box captions. Like Description2 to Description5,
            ' it returns exactly the Text object stored and does not derive anything from the
            ' number.
            Return _txt_Article_FastInput_Description1
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' The description captions are five separately named members, not an array. Code cannot loop
    ''' over them by index, and each one must be read or assigned by its own name.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Description2 As Text
        Get
            Return _txt_Article_FastInput_Description2
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' The numbered Description properties differ only in their digit. To add another one by
    ''' copying, change the digit in the name, the backing field and the help text together; if the
    ''' field is left unchanged, two properties share one stored caption.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Description3 As Text
        Get
            Return _txt_Article_FastInput_Description3
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' An unassigned numbered caption does not take text from its neighbours. A screen with five
    ''' description boxes therefore needs all five captions set.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Description4 As Text
        Get
            Return _txt_Article_FastInput_Description4
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Description 5 is the only numbered description in this region that has both a label caption
    ''' and a text-box caption. The two are read under different member names.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Description5 As Text
        Get
            Return _txt_Article_FastInput_Description5
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' The German help texts tell the sets apart: 'Beschriftung des Textfeldes' marks text-box
    ''' captions such as this matchcode one, and 'des Labels' marks the lbl_ captions above.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Matchcode As Text
        Get
            Return _txt_Article_FastInput_Matchcode
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Description attribute is metadata that the grid reads by reflection. It is not part of
    ''' the caption data and is not written out together with the caption.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ArticleNumber As Text
        Get
            Return _txt_Article_FastInput_ArticleNumber
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This supplier-number text-box caption is matched to the supplier label above only by the
    ''' shared name suffix. That is a naming convention; the code does not enforce it.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Nummer des Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_DistributorArticleNumber As Text
        Get
            Return _txt_Article_FastInput_DistributorArticleNumber
        End Get
        Set(value As Text)
            _txt_Article_FastInput_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' DesignerSerializationVisibility is set on each property separately. Removing it from this
    ''' barcode caption would change how the designer writes only this one property.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Strichcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ArticleCode As Text
        Get
            Return _txt_Article_FastInput_ArticleCode
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Overridable also works per property, so a derived class can override this text-box caption
    ''' while the ArticleType label caption keeps the base behaviour.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ArticleType As Text
        Get
            Return _txt_Article_FastInput_ArticleType
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' The getter below does no translation itself. It returns whatever Text object was last
    ''' assigned through the setter or by the designer.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Waren-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ProductType As Text
        Get
            Return _txt_Article_FastInput_ProductType
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' Both accessors use _txt_Article_FastInput_Distributor. If the getter and setter pointed at
    ''' different fields, an assigned supplier caption could never be read back.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_Distributor As Text
        Get
            Return _txt_Article_FastInput_Distributor
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' The VAT-rate text-box caption is separate from the VAT-rate label caption. Setting this one
    ''' does not touch _lbl_Article_FastInput_SalesTax.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - MwSt-Satz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_SalesTax As Text
        Get
            Return _txt_Article_FastInput_SalesTax
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the net purchase price ('E.K.-Nettopreis'). As with the label, no text
    ''' for the related cost or gross prices is derived from it.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - E.K.-Nettopreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_BaseNetPrice As Text
        Get
            Return _txt_Article_FastInput_BaseNetPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_BaseNetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the sales cost price ('V.K.-Einstandspreis'). It holds only wording,
    ''' and the price value shown in the box is not stored in this class.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - V.K.-Einstandspreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_SalesCostPrice As Text
        Get
            Return _txt_Article_FastInput_SalesCostPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesCostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the gross sales price ('V.K.-Bruttopreis'). Like every txt_ member
    ''' here, it has no side effects beyond writing its own backing field.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - V.K.-Bruttopreis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_SalesGrossPrice As Text
        Get
            Return _txt_Article_FastInput_SalesGrossPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesGrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The image-name text-box caption for quick entry. The image screen in the region below has a
    ''' label caption for the image name but no txt_ member.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Bildname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ImageName As Text
        Get
            Return _txt_Article_FastInput_ImageName
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' This image-description text-box caption is the last txt_ member in the region; the check-box
    ''' captions follow. The order affects only reading the source, not the grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Bildbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_FastInput_ImageDescription As Text
        Get
            Return _txt_Article_FastInput_ImageDescription
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' The chk_ properties hold the check box captions. chk_Article_FastInput_ShopActive and
    ''' lbl_Article_FastInput_ShopActive are independent, so a label and a check box for the same
    ''' setting can show different wording.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Shop-Verwendung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_FastInput_ShopActive As Text
        Get
            ' Returns the check-box caption only. The checked state of the box is not held
            ' anywhere in this class.
            Return _chk_Article_FastInput_ShopActive
        End Get
        Set(value As Text)
            ' The stored caption is replaced in full. There is no merge with the previous Text,
            ' and the box's checked state is not reset.
            _chk_Article_FastInput_ShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' The three check boxes that follow (icon, gallery image, print image) each get their own
    ''' caption, named 'Icon', 'Galerie-Bild' and 'Druck-Bild' in the help texts.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Icon' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_FastInput_ShopIcon As Text
        Get
            Return _chk_Article_FastInput_ShopIcon
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopIcon = value
        End Set
    End Property

    ''' <summary>
    ''' Gallery-image check-box caption, held in _chk_Article_FastInput_ShopGallery. Assigning it
    ''' leaves the icon and print captions unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Galerie-Bild' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_FastInput_ShopGallery As Text
        Get
            Return _chk_Article_FastInput_ShopGallery
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopGallery = value
        End Set
    End Property

    ''' <summary>
    ''' Print-image check-box caption. It is the last caption before the message property, which is
    ''' a String, so this is the last Text-typed member of the region.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Druck-Bild' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_FastInput_ShopPrint As Text
        Get
            Return _chk_Article_FastInput_ShopPrint
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopPrint = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute arguments must be constant expressions. The concatenation with vbNewLine is
    ''' allowed because vbNewLine is a constant, and it puts the placeholder hint on its own line in
    ''' the grid's help pane.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Info für 'Artikel-Kurzeingabe - Fehlende Informationen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_FastInput_MissingInformation As String
        Get
            ' Unlike the caption properties, this one is a plain String, not a Text object. The
            ' string is returned exactly as stored, so any #return# placeholder in it is still
            ' present; nothing in this property turns the placeholder into a line break.
            Return _msg_Article_FastInput_MissingInformation
        End Get
        Set(value As String)
            ' The value is stored unchanged, including any #return# markers. A setter that
            ' replaced them here would prevent the text from being edited again in its placeholder
            ' form.
            _msg_Article_FastInput_MissingInformation = value
        End Set
    End Property

#End Region

#Region "Article_Image"

    ''' <summary>
    ''' This property is typed TextType, not Text like the other captions in this class. Code that
    ''' treats every caption as Text will not handle this one. The empty parentheses after the name
    ''' make no difference in Visual Basic.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Bilder' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Image() As TextType
        Get
            ' Returns the button caption held in _btn_Article_Image without creating a default, so
            ' it has whatever value was last stored.
            Return _btn_Article_Image
        End Get
        Set(value As TextType)
            ' Assigning a TextType replaces the whole button caption. Nothing here checks the
            ' value or notifies other code.
            _btn_Article_Image = value
        End Set
    End Property

    ''' <summary>
    ''' This region uses the category "Article_Image", so its properties appear in a separate grid
    ''' group from the quick-entry captions, even where the field names are the same.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Image_Headline As Text
        Get
            ' Returns the image screen's main headline. It is never combined with the listing
            ' headline, and each is returned from its own field.
            Return _lbl_Article_Image_Headline
        End Get
        Set(value As Text)
            _lbl_Article_Image_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' "ImageRegister" here refers to the listing on the image screen. This is a separate headline
    ''' from lbl_Article_Image_Headline, and the two can hold different texts.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ImageRegister_Headline As Text
        Get
            ' Returns _lbl_Article_ImageRegister_Headline as stored. An empty or unassigned
            ' listing headline does not fall back to the main headline.
            Return _lbl_Article_ImageRegister_Headline
        End Get
        Set(value As Text)
            _lbl_Article_ImageRegister_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' lbl_Article_ImageName and lbl_Article_FastInput_ImageName are separate properties. A change
    ''' on one screen is not carried over to the other screen.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Bildname' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ImageName As Text
        Get
            ' Returns the image screen's name caption. Reading it does not read or copy from the
            ' quick-entry image-name caption.
            Return _lbl_Article_ImageName
        End Get
        Set(value As Text)
            _lbl_Article_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' Image-description caption for the image screen ('Bilder - Bildbeschreibung'). It is held in
    ''' its own field, separate from any quick-entry description caption.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Bildbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ImageDescription As Text
        Get
            Return _lbl_Article_ImageDescription
        End Get
        Set(value As Text)
            _lbl_Article_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the display order ('Anzeige-Reihenfolge'). Only the wording lives here, and the
    ''' order values themselves are not stored or checked by this class.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Anzeige-Reihenfolge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ImageOrder As Text
        Get
            ' The getter returns _lbl_Article_ImageOrder unchanged. It does not add numbering or
            ' formatting to the caption.
            Return _lbl_Article_ImageOrder
        End Get
        Set(value As Text)
            _lbl_Article_ImageOrder = value
        End Set
    End Property

    ''' <summary>
    ''' lbl_Article_ShopActive belongs to the image screen, and lbl_Article_FastInput_ShopActive
    ''' belongs to the quick-entry screen. Each one must be translated separately.
    ''' </summary>
    <System.ComponentModel.Category("Article_Image")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Shop-Verwendung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ShopActive As Text
        Get
            ' Returns the image screen's shop-use caption from _lbl_Article_ShopActive. It is not
            ' read from the quick-entry shop-use caption.
            Return _lbl_Article_ShopActive
        End Get
        Set(value As Text)
            ' The setter writes only _lbl_Article_ShopActive, so changing this caption leaves the
            ' quick-entry shop-use label and check box unchanged.
            _lbl_Article_ShopActive = value
        End Set
    End Property

#End Region

End Class
