Imports System.ComponentModel
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Properties"

#Region "Artikel_FastInput"

#Region "Labels"


    ''' <summary>
    ''' Each caption below is an override of the matching LanguageOptions property, so its name and
    ''' type must stay the same as the base declaration. The Category string decides the property
    ''' grid group. Every property that should appear with the quick article entry captions must
    ''' carry exactly "Article_FastInput", because a change in spelling on one property puts it in a
    ''' separate group. The Description text is the hint the grid shows under the selected entry.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Description3 As Text
        Get
            ' The getter returns the backing field exactly as the setter left it. Nothing here
            ' supplies a default, so an unset caption comes back as whatever the field holds.
            Return _lbl_Article_FastInput_Description3
        End Get
        Set(value As Text)
            ' The value is stored as given, with no check. A Nothing from the grid or from code is
            ' kept and handed back by the getter.
            _lbl_Article_FastInput_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' Same override pattern as Description3. The Category value keeps this caption in the quick
    ''' article entry group, and the German Description text is only the grid hint; editing that
    ''' hint never renames or retypes the property.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Description4 As Text
        Get
            ' With the Content serialization setting, the designer writes out the members of
            ' whatever object this getter returns, not a single assignment of the property. So the
            ' stored field is what ends up persisted.
            Return _lbl_Article_FastInput_Description4
        End Get
        Set(value As Text)
            ' Assignment raises no change event. A screen that already read the old caption keeps
            ' showing it until it asks for the property again.
            _lbl_Article_FastInput_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Each description index has its own backing field. Description3, Description4 and
    ''' Description5 never share a value, and setting one leaves the others as they were.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Description5 As Text
        Get
            ' Returns the field for index 5 only. A caller that builds captions in a loop must
            ' pick the matching property for each index, because nothing here maps an index number
            ' to a property.
            Return _lbl_Article_FastInput_Description5
        End Get
        Set(value As Text)
            ' Stored as given, like every setter in this class part. The grid and code that
            ' assigns directly reach the same field.
            _lbl_Article_FastInput_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the matchcode label. The matchcode text box caption further down is a separate
    ''' override with its own field, so the two may read differently.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Matchcode As Text
        Get
            ' Hands back the label field, never the text box field of the same suffix.
            Return _lbl_Article_FastInput_Matchcode
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the article number entry. Grouping and hint work the same way as for the
    ''' description captions, since the attribute set is identical apart from the Description
    ''' wording.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ArticleNumber As Text
        Get
            ' Returns the article number label field unchanged.
            Return _lbl_Article_FastInput_ArticleNumber
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the distributor's own article number, kept apart from the plain article
    ''' number caption above. Setting one does not touch the other.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Nummer des Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_DistributorArticleNumber As Text
        Get
            ' Reads only the distributor article number label field.
            Return _lbl_Article_FastInput_DistributorArticleNumber
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the barcode entry, as the Description wording shows. The property name
    ''' ends in ArticleCode and is kept as it stands, because an override must match the base name
    ''' exactly.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Strichcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ArticleCode As Text
        Get
            ' Returns the barcode label field as stored.
            Return _lbl_Article_FastInput_ArticleCode
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the entry the Description calls 'Artikel-Type'. It sits next to the
    ''' 'Waren-Type' caption below, and the two are separate properties with separate fields.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Artikel-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ArticleType As Text
        Get
            ' Reads the article type label field only.
            Return _lbl_Article_FastInput_ArticleType
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the 'Waren-Type' entry. Its text box counterpart further down holds its
    ''' own value.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Waren-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ProductType As Text
        Get
            ' Returns the product type label field.
            Return _lbl_Article_FastInput_ProductType
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the distributor entry. It is a different property from the distributor
    ''' article number caption, even though both names contain Distributor.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Distributor As Text
        Get
            ' Returns the distributor label field as the setter left it.
            Return _lbl_Article_FastInput_Distributor
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the tax rate entry. It holds text only; no rate value passes through this
    ''' property.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - MwSt-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_SalesTax As Text
        Get
            ' Returns the tax label field; no formatting or rate lookup happens on read.
            Return _lbl_Article_FastInput_SalesTax
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' First of three price captions in a row: the purchase net price here, then the sales cost
    ''' price and the sales gross price. Each has its own field.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - E.K.-Nettopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_BaseNetPrice As Text
        Get
            ' Returns only the net price label text. The price itself is not stored or computed by
            ' this property.
            Return _lbl_Article_FastInput_BaseNetPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_BaseNetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Second price caption, for the sales cost price. It is independent of the net and gross price
    ''' captions on either side.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - V.K.-Einstandspreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_SalesCostPrice As Text
        Get
            ' Returns the sales cost price label field.
            Return _lbl_Article_FastInput_SalesCostPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesCostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Third price caption, for the gross sales price. Because each caption is independent, a
    ''' translation can change one price label without affecting the other two.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - V.K.-Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_SalesGrossPrice As Text
        Get
            ' Returns the gross price label field unchanged.
            Return _lbl_Article_FastInput_SalesGrossPrice
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_SalesGrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Image name label for the quick entry screen. The image screen further down has its own image
    ''' name label with a different field.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bildname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ImageName As Text
        Get
            ' Reads the quick entry image name label only.
            Return _lbl_Article_FastInput_ImageName
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' Image description label for the quick entry screen, again separate from the image screen's
    ''' description label.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bildbeschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ImageDescription As Text
        Get
            ' Returns the quick entry image description label field.
            Return _lbl_Article_FastInput_ImageDescription
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for shop use. The check box caption with the same suffix in the check box
    ''' region is a second, independent entry.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Shop-Verwendung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_ShopActive As Text
        Get
            ' Returns the label field, not the check box field of the same suffix.
            Return _lbl_Article_FastInput_ShopActive
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_ShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for selecting an image. It is paired by name with the remove caption below, but the
    ''' two share no field.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bild-Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_IconSelection As Text
        Get
            ' Returns the image selection caption as stored.
            Return _lbl_Article_FastInput_IconSelection
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_IconSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for removing an image. Setting it leaves the selection caption above untouched.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Bild entfernen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_IconRemove As Text
        Get
            ' Returns the image removal caption field.
            Return _lbl_Article_FastInput_IconRemove
        End Get
        Set(value As Text)
            _lbl_Article_FastInput_IconRemove = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the stock entry. It is the last label in the group and follows the same
    ''' attribute set as the others.
    ''' </summary>
    <Category("Article_FastInput"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Kurzeingabe - Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_FastInput_Stock As Text
        Get
            ' Returns the stock label field.
            Return _lbl_Article_FastInput_Stock
        End Get
        Set(value As Text)
            ' Stores the stock caption with no check, so Nothing is kept as well.
            _lbl_Article_FastInput_Stock = value
        End Set
    End Property

#End Region

#Region "TextBox"

    ''' <summary>
    ''' Text box captions are separate entries from the label captions with the same suffix. For
    ''' example, lbl_Article_FastInput_Description3 and txt_Article_FastInput_Description3 are
    ''' stored in different fields, so editing one leaves the other unchanged.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Description1 As Text
        Get
            Return _txt_Article_FastInput_Description1
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for description index 2. The text box region covers indexes 1 to 5, and
    ''' each has its own field.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Description2 As Text
        Get
            ' Returns the field for text box description 2 only.
            Return _txt_Article_FastInput_Description2
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for index 3. Its field is separate from lbl_Article_FastInput_Description3,
    ''' as described for this region.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Description3 As Text
        Get
            Return _txt_Article_FastInput_Description3
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for index 4, in the same Category so it lists in the grid with the labels.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Description4 As Text
        Get
            Return _txt_Article_FastInput_Description4
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for index 5, the last of the numbered description text boxes.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Description5 As Text
        Get
            Return _txt_Article_FastInput_Description5
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the matchcode. The Description says Textfeld instead of Label, and that
    ''' wording is the only attribute difference from the label version.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Matchcode As Text
        Get
            Return _txt_Article_FastInput_Matchcode
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the article number, paired by suffix with the label caption but stored
    ''' apart.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ArticleNumber As Text
        Get
            Return _txt_Article_FastInput_ArticleNumber
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the distributor's article number.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Nummer des Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_DistributorArticleNumber As Text
        Get
            Return _txt_Article_FastInput_DistributorArticleNumber
        End Get
        Set(value As Text)
            _txt_Article_FastInput_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the barcode entry, with the same ArticleCode suffix as its label.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Strichcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ArticleCode As Text
        Get
            Return _txt_Article_FastInput_ArticleCode
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the article type entry.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Artikel-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ArticleType As Text
        Get
            Return _txt_Article_FastInput_ArticleType
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ArticleType = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the product type entry.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Waren-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ProductType As Text
        Get
            Return _txt_Article_FastInput_ProductType
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ProductType = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the distributor entry.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_Distributor As Text
        Get
            Return _txt_Article_FastInput_Distributor
        End Get
        Set(value As Text)
            _txt_Article_FastInput_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the tax rate entry. It holds caption text only, like its label
    ''' counterpart.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - MwSt-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_SalesTax As Text
        Get
            Return _txt_Article_FastInput_SalesTax
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the purchase net price.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - E.K.-Nettopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_BaseNetPrice As Text
        Get
            Return _txt_Article_FastInput_BaseNetPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_BaseNetPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the sales cost price.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - V.K.-Einstandspreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_SalesCostPrice As Text
        Get
            Return _txt_Article_FastInput_SalesCostPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesCostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the gross sales price.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - V.K.-Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_SalesGrossPrice As Text
        Get
            Return _txt_Article_FastInput_SalesGrossPrice
        End Get
        Set(value As Text)
            _txt_Article_FastInput_SalesGrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the quick entry image name.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Bildname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ImageName As Text
        Get
            Return _txt_Article_FastInput_ImageName
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' Text box caption for the quick entry image description, the last entry in the text box
    ''' region.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Kurzeingabe - Bildbeschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_FastInput_ImageDescription As Text
        Get
            Return _txt_Article_FastInput_ImageDescription
        End Get
        Set(value As Text)
            _txt_Article_FastInput_ImageDescription = value
        End Set
    End Property

#End Region

#Region "Check_Box"

    ''' <summary>
    ''' Check box captions follow the same rule: one field per control. Both
    ''' lbl_Article_FastInput_ShopActive and chk_Article_FastInput_ShopActive exist and are edited
    ''' independently.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Shop-Verwendung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Article_FastInput_ShopActive As Text
        Get
            Return _chk_Article_FastInput_ShopActive
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' Check box caption for the icon option. It and the gallery and print captions below are three
    ''' separate fields, so each option can be labelled on its own.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Icon' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Article_FastInput_ShopIcon As Text
        Get
            Return _chk_Article_FastInput_ShopIcon
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopIcon = value
        End Set
    End Property

    ''' <summary>
    ''' Check box caption for the gallery image option.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Galerie-Bild' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Article_FastInput_ShopGallery As Text
        Get
            Return _chk_Article_FastInput_ShopGallery
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopGallery = value
        End Set
    End Property

    ''' <summary>
    ''' Check box caption for the print image option, the last caption in the quick article entry
    ''' group.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel-Kurzeingabe - Druck-Bild' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Article_FastInput_ShopPrint As Text
        Get
            Return _chk_Article_FastInput_ShopPrint
        End Get
        Set(value As Text)
            _chk_Article_FastInput_ShopPrint = value
        End Set
    End Property

#End Region

#End Region

#Region "Article_Image"
    ''' <summary>
    ''' This is the only caption typed TextType instead of Text. The override has to keep the base
    ''' declaration's type, so the getter, the setter parameter and the backing field all use
    ''' TextType. It cannot be unified with the other captions here without changing the base class.
    ''' </summary>
    <Category("Article_Image"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Bilder' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Image As TextType
        Get
            Return _btn_Article_Image
        End Get
        Set(value As TextType)
            _btn_Article_Image = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the Article_Image category, the same group as the button caption above. The grid
    ''' therefore lists the button with the image screen labels and not with the quick entry
    ''' captions.
    ''' </summary>
    <Category("Article_Image"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Image_Headline As Text
        Get
            ' Returns the image screen headline field.
            Return _lbl_Article_Image_Headline
        End Get
        Set(value As Text)
            _lbl_Article_Image_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The list headline is a separate caption from lbl_Article_Image_Headline above, so the screen
    ''' heading and the list heading can differ.
    ''' </summary>
    <Category("Article_Image"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ImageRegister_Headline As Text
        Get
            Return _lbl_Article_ImageRegister_Headline
        End Get
        Set(value As Text)
            _lbl_Article_ImageRegister_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' lbl_Article_ImageName and lbl_Article_ImageDescription are distinct from the FastInput image
    ''' name and description labels. Changing a caption on one screen does not carry over to the
    ''' other.
    ''' </summary>
    <Category("Article_Image"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Bildname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ImageName As Text
        Get
            Return _lbl_Article_ImageName
        End Get
        Set(value As Text)
            _lbl_Article_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' Image screen description label, counterpart of the image screen name label above.
    ''' </summary>
    <Category("Article_Image"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Bildbeschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ImageDescription As Text
        Get
            Return _lbl_Article_ImageDescription
        End Get
        Set(value As Text)
            _lbl_Article_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the display order field on the image screen. It stores text only and holds no
    ''' ordering value.
    ''' </summary>
    <Category("Article_Image"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Bilder - Anzeige-Reihenfolge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_ImageOrder As Text
        Get
            ' Returns the display order caption as stored.
            Return _lbl_Article_ImageOrder
        End Get
        Set(value As Text)
            _lbl_Article_ImageOrder = value
        End Set
    End Property

#End Region

#End Region

End Class
