Imports System.ComponentModel

Partial Public Class LanguageOptions

    Implements iLanguage_KanBan

#Region "TextBoxPlaceHolder"

#Region "Artikel --> StandardEKPreisstaffel"

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer write out the members of this
    ''' Text object in place instead of assigning a new instance. The generated code reaches
    ''' into the existing object, so it has to be non-null before that code runs. The same
    ''' applies to every caption property below.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Info As Text

    ''' <summary>
    ''' The Description text is shown unchanged in the property grid, so it stays in German for
    ''' every language being edited.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_DocumentNote As Text

    ''' <summary>
    ''' Caption for the base price box of the purchase scale, separate from the numbered
    ''' ScalePrice_n captions of the tiers. Like every property here, it is an auto-property with no
    ''' initializer, so it holds Nothing until a Text is assigned to it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Price As Text

    ''' <summary>
    ''' A purchase tier is a pair of boxes: ScaleFrom_n for the starting quantity and
    ''' ScalePrice_n for its price. Adding a tier means adding both with the same n, or a
    ''' threshold box ends up with no price caption.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 1 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_1 As Text

    ''' <summary>
    ''' The suffix is the tier number, not an index into a list. Tier 1 is ScaleFrom_1 plus
    ''' ScalePrice_1, with no tier 0.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 1 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_1 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 2. Content serialization writes assignments through this
    ''' property's name, so renaming it breaks any designer-generated code that already uses the old
    ''' name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 2 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_2 As Text

    ''' <summary>
    ''' Price caption for purchase tier 2, the partner of ScaleFrom_2. The Description must name the
    ''' same tier as the suffix, here Staffel 2, because the property grid shows it as the help text
    ''' for this property alone.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 2 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_2 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 3. In a property grid sorted by name, names are compared
    ''' as text, so ScaleFrom_10 lands between ScaleFrom_1 and ScaleFrom_2 rather than after
    ''' ScaleFrom_9, whatever the declaration order here.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 3 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_3 As Text

    ''' <summary>
    ''' Price caption for purchase tier 3. Sorted by name, all ten ScaleFrom captions come before
    ''' any ScalePrice caption, since 'F' sorts before 'P'. The grid then lists the thresholds as
    ''' one run and the prices as another, not pair by pair.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 3 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_3 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 4. The Category string must be written exactly as on its
    ''' neighbours, or the grid shows this caption under a separate heading of its own.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 4 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_4 As Text

    ''' <summary>
    ''' Price caption for purchase tier 4. Because it is Overridable, a derived language class can
    ''' replace this getter and setter with its own, while callers still read it through
    ''' LanguageOptions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 4 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_4 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 5. Its partner below is ScalePrice_5, and the pair
    ''' shares the number 5 both in the name suffix and in the Description text.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 5 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_5 As Text

    ''' <summary>
    ''' Price caption for purchase tier 5. The type is Text, not String, so the designer serializes
    ''' members of the existing Text object. Assigning a different Text instance at run time
    ''' replaces the whole object the grid was editing.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 5 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_5 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 6. The tier number is written by hand twice, as the name
    ''' suffix and as 'Staffel 6 ab' in the Description. When a block is copied to add a tier, both
    ''' must change together.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 6 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_6 As Text

    ''' <summary>
    ''' Price caption for purchase tier 6. Nothing here sets a default, so reading this caption
    ''' before assignment yields Nothing, and any member access on that result throws a
    ''' NullReferenceException.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 6 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_6 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 7. Each caption is four lines: Category, Description,
    ''' DesignerSerializationVisibility and the declaration. Dropping an attribute from one copy
    ''' affects only that property; without Category, for example, the grid files it under its
    ''' default group instead of TextBoxPlaceHolder.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 7 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_7 As Text

    ''' <summary>
    ''' Price caption for purchase tier 7. The 'ab' versus 'Preis' wording in the Description tells
    ''' whoever edits the caption in the grid which box of the pair it labels.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 7 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_7 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 8. The grid reads Description and Category from the
    ''' property's metadata, not from the Text object, so editing the caption never changes the help
    ''' text shown beside it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 8 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_8 As Text

    ''' <summary>
    ''' Price caption for purchase tier 8, paired with ScaleFrom_8 directly above.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 8 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_8 As Text

    ''' <summary>
    ''' Threshold caption for purchase tier 9. Its price partner follows, and the tier 10 pair then
    ''' closes the purchase block.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 9 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_9 As Text

    ''' <summary>
    ''' Price caption for purchase tier 9. Inserting a tier, for example between 4 and 5, means
    ''' shifting every later suffix and Description by one, because each number is written out in
    ''' each name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 9 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_9 As Text

    ''' <summary>
    ''' Tier 10 is the highest purchase tier declared here, so purchase tiers run from 1 to 10.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 10 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_10 As Text

    ''' <summary>
    ''' Price caption for purchase tier 10, the last property of the purchase block. A tier 11 would
    ''' need both ScaleFrom_11 and ScalePrice_11 declared after it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard E.K.-Preis-Staffel - Staffel 10 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_10 As Text

#End Region

#Region "Artikel --> StandardVKPreisstaffel"

    ''' <summary>
    ''' The sales price scale has fields the purchase scale lacks: a valid-since date, a price
    ''' category and gross prices. Its captions are separate properties even where the label is
    ''' the same, such as Info, DocumentNote and Price, so each screen can be worded
    ''' differently.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Gültig seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ValidSince As Text

    ''' <summary>
    ''' Caption for the price category box, one of the fields that only the sales scale has,
    ''' declared next to ValidSince rather than inside any numbered tier.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_PriceCategory As Text

    ''' <summary>
    ''' Sales counterpart of the purchase DocumentNote caption. The two differ only by
    ''' SalesPriceScale in the name and V.K. instead of E.K. in the Description, so a copied block
    ''' must change both.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_DocumentNote As Text

    ''' <summary>
    ''' Declared after DocumentNote here, the reverse of the purchase block. A grid sorted by name
    ''' still shows DocumentNote before Info in both blocks, since 'D' sorts before 'I'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Info As Text

    ''' <summary>
    ''' Net price caption of the sales scale, declared beside GrossPrice below so the two base price
    ''' boxes can carry different captions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Price As Text

    ''' <summary>
    ''' GrossPrice labels the base gross price box, separate from the per-tier gross price boxes
    ''' further down.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_GrossPrice As Text

    ''' <summary>
    ''' A sales tier has three boxes where a purchase tier has two: ScaleFrom_n, ScalePrice_n
    ''' and ScaleGrossPrice_n. Tier 1, for example, uses ScaleFrom_1, ScalePrice_1 and
    ''' ScaleGrossPrice_1.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 1 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_1 As Text

    ''' <summary>
    ''' Net price caption for sales tier 1. Sorted by name, the sales tier boxes group by kind, not
    ''' by tier: every ScaleFrom_n, then every ScaleGrossPrice_n, then every ScalePrice_n, because
    ''' 'F' sorts before 'G' and 'G' before 'P'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 1 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_1 As Text

    ''' <summary>
    ''' The gross price caption for a tier must carry the same n as its ScaleFrom and
    ''' ScalePrice, or it would label a different tier's row.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 1 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_1 As Text

    ''' <summary>
    ''' Threshold caption for sales tier 2, separate from the purchase ScaleFrom_2 so the two scales
    ''' can word their thresholds differently.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 2 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_2 As Text

    ''' <summary>
    ''' Net price caption for sales tier 2. Its gross counterpart ScaleGrossPrice_2 follows, and the
    ''' Descriptions 'Staffel 2 Preis' and 'Staffel 2 Bruttopreis' tell the two apart in the grid.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 2 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_2 As Text

    ''' <summary>
    ''' Gross price caption for sales tier 2, completing the three-box group of ScaleFrom_2,
    ''' ScalePrice_2 and this one.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 2 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_2 As Text

    ''' <summary>
    ''' Threshold caption for sales tier 3. Any price or gross price caption for this tier takes the
    ''' same suffix 3 and the words 'Staffel 3' in its Description.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 3 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_3 As Text

#End Region

#End Region

End Class
