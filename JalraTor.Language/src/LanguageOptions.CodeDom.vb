' Holds the display strings for the placeholder and tooltip text of the article-info text boxes,
' one pair of String properties per box. The "E.k." fields use the ArticleBaseInfo names and the
' "V.k." fields use the ArticleSalesInfo names. Each property reads and writes its own backing
' field with no transformation, so the class acts as a flat store that callers fill and later
' read. The System.ComponentModel import supplies the Category and Description attributes. These
' put every property under the "TextBoxPlaceHolder" group of a property grid, with the German help
' text shown beneath it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Translation articlelist"


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_1Normal As String
        Get
            ' Returns the stored placeholder text as it is, with no fallback or default
            ' substitution, so a value that was never assigned comes back as whatever the backing
            ' field holds.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the new placeholder text without trimming, length checks or validation;
            ' because the property is Overridable, a derived class may replace this and skip the
            ' backing field entirely.
            Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_3ToolTipNormal As String
        Get
            ' Tooltip counterpart of the unit placeholder; the two share the ArticleBaseInfoUnit
            ' segment and differ only in the 1Normal versus 3ToolTipNormal suffix, so rename both
            ' together.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' No change notification is raised here, so anything bound to this value only sees the
            ' new tooltip text when it reads the property again.
            Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_1Normal As String
        Get
            ' Plain pass-through read of the weight-per-unit placeholder; Nothing stored is
            ' Nothing returned.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the previous weight-per-unit placeholder unconditionally, even when the
            ' new value equals the old one.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_3ToolTipNormal As String
        Get
            ' Reads the tooltip paired with the weight-per-unit placeholder; each tooltip property
            ' has its own field and never falls back to the placeholder text.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assignment is the only effect; no other property in this class is updated when this
            ' tooltip changes.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightArticle -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_1Normal As String
        Get
            ' Returns the weight-per-article placeholder exactly as last set; callers that need a
            ' non-empty label must check for that themselves.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the weight-per-article placeholder; the Description attribute on this
            ' property is what a property grid shows as help while this value is edited.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightArticle -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_3ToolTipNormal As String
        Get
            ' Tooltip read for the weight-per-article box; the getter does no lookup, so the value
            ' is independent of any current culture setting.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Replaces the weight-per-article tooltip in place; any earlier value is lost, as
            ' there is no history or undo.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoVolumeUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Volumen per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_1Normal As String
        Get
            ' Returns the volume-per-unit placeholder without copying or formatting; String is
            ' immutable, so handing out the reference cannot let callers change the stored text.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the volume-per-unit placeholder as given, including Nothing.
            Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoVolumeUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Volumen per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_3ToolTipNormal As String
        Get
            ' Volume-per-unit tooltip read; like every getter in this region it has no side
            ' effects and can be called any number of times.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Sets the volume-per-unit tooltip; the order in which placeholder and tooltip are
            ' assigned does not matter because the two fields are separate.
            Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoVolumeArticle -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Volumen per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_1Normal As String
        Get
            ' Returns the volume-per-article placeholder from its backing field.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the volume-per-article placeholder with no guard; a derived override that
            ' calls the base setter keeps this same storage behaviour.
            Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoVolumeArticle -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Volumen per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_3ToolTipNormal As String
        Get
            ' Reads the tooltip that accompanies the volume-per-article placeholder.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the volume-per-article tooltip unchanged, with no escaping of characters such
            ' as line breaks.
            Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPriceUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Preiseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_1Normal As String
        Get
            ' Returns the price-unit placeholder of the E.k. group; the V.k. price-unit
            ' placeholder further down is a separate property with its own field.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the E.k. price-unit placeholder only; the matching V.k. value is not touched,
            ' so both must be assigned when one translation applies to both.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPriceUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Preiseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_3ToolTipNormal As String
        Get
            ' Tooltip read for the E.k. price-unit box.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the E.k. price-unit tooltip as given; no locking is done, so concurrent
            ' writers from several threads are not coordinated.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoCoveringBox -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Umkarton-Info' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_1Normal As String
        Get
            ' Returns the covering-box info placeholder of the E.k. group.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the E.k. covering-box placeholder; the weight-per-covering-box text box below
            ' has its own pair of properties and is unaffected.
            Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoCoveringBox -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Umkarton-Info' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_3ToolTipNormal As String
        Get
            ' Reads the E.k. covering-box tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the E.k. covering-box tooltip with no validation.
            Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightCoveringBox -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Umkarton' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_1Normal As String
        Get
            ' Returns the weight-per-covering-box placeholder, separate from the covering-box info
            ' text above.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_1Normal_Private
        End Get
        Set(value As String)
            ' Assigns the weight-per-covering-box placeholder; the value is kept only in memory by
            ' this setter, and nothing here saves it.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightCoveringBox -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Umkarton' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_3ToolTipNormal As String
        Get
            ' Reads the weight-per-covering-box tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the weight-per-covering-box tooltip exactly as supplied.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages1 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Innenverpackung-Info 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_1Normal As String
        Get
            ' Returns the placeholder for inner-package info 1; packages 1, 2 and 3 each have
            ' their own info and weight properties, six pairs in all.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the inner-package 1 info placeholder; adding a fourth package level would need
            ' a new pair following this same pattern plus backing fields.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages1 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Innenverpackung-Info 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_3ToolTipNormal As String
        Get
            ' Reads the inner-package 1 info tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the inner-package 1 info tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages1 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Innenverpackung 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_1Normal As String
        Get
            ' Returns the weight-per-inner-package 1 placeholder, kept apart from the package 1
            ' info text.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the weight-per-inner-package 1 placeholder; assigning it has no effect on the
            ' package 1 info placeholder.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages1 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Innenverpackung 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_3ToolTipNormal As String
        Get
            ' Reads the weight-per-inner-package 1 tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the weight-per-inner-package 1 tooltip as given.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages2 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Innenverpackung-Info 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_1Normal As String
        Get
            ' Returns the inner-package 2 info placeholder; the numeral in the name matches the 2
            ' in the Description text.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the inner-package 2 info placeholder without checks.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages2 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Innenverpackung-Info 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_3ToolTipNormal As String
        Get
            ' Reads the inner-package 2 info tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the inner-package 2 info tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages2 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Innenverpackung 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_1Normal As String
        Get
            ' Returns the weight-per-inner-package 2 placeholder.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the weight-per-inner-package 2 placeholder, replacing any prior value.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages2 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Innenverpackung 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_3ToolTipNormal As String
        Get
            ' Reads the weight-per-inner-package 2 tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the weight-per-inner-package 2 tooltip as supplied.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages3 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Innenverpackung-Info 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_1Normal As String
        Get
            ' Returns the inner-package 3 info placeholder, the last of the three package levels.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the inner-package 3 info placeholder without validation.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoInnerPackages3 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Innenverpackung-Info 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_3ToolTipNormal As String
        Get
            ' Reads the inner-package 3 info tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the inner-package 3 info tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages3 -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Gewicht per Innenverpackung 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_1Normal As String
        Get
            ' Returns the weight-per-inner-package 3 placeholder.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the weight-per-inner-package 3 placeholder; like its siblings it raises no
            ' event.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoWeightInnerPackages3 -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Gewicht per Innenverpackung 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_3ToolTipNormal As String
        Get
            ' Reads the weight-per-inner-package 3 tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the weight-per-inner-package 3 tooltip as given.
            Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPackageCode -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Verpackungscode' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_1Normal As String
        Get
            ' Returns the package-code placeholder; the text is only a label, and this class does
            ' not read or check any package code value.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the package-code placeholder without checks.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPackageCode -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Verpackungscode' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_3ToolTipNormal As String
        Get
            ' Reads the package-code tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the package-code tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPriceInfo -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Preis-Information' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_1Normal As String
        Get
            ' Returns the price-information placeholder, the last E.k. field before the V.k. group
            ' begins.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the price-information placeholder as supplied.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleBaseInfoPriceInfo -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Preis-Information' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_3ToolTipNormal As String
        Get
            ' Reads the price-information tooltip.
            Return Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the price-information tooltip with no trimming.
            Text_TextBoxPlaceHolder_ArticleBaseInfoPriceInfo_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoCostPrice -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Einstands-Preis' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_1Normal As String
        Get
            ' Returns the cost-price placeholder, the first of the V.k. properties named
            ' ArticleSalesInfo; it has no E.k. counterpart in this class.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the cost-price placeholder; holding the label text does not tie it to any price
            ' value, which this class never computes.
            Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoCostPrice -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Einstands-Preis' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_3ToolTipNormal As String
        Get
            ' Reads the cost-price tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the cost-price tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoGrossPrice -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Brutto-Preis' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_1Normal As String
        Get
            ' Returns the gross-price placeholder, which also exists only in the V.k. group.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the gross-price placeholder without validation.
            Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoGrossPrice -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Brutto-Preis' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_3ToolTipNormal As String
        Get
            ' Reads the gross-price tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the gross-price tooltip exactly as given.
            Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_1Normal As String
        Get
            ' Returns the V.k. unit placeholder; its E.k. twin ArticleBaseInfoUnit is stored
            ' separately and can hold different text.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Sets only the V.k. unit placeholder.
            Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_3ToolTipNormal As String
        Get
            ' Reads the V.k. unit tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. unit tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoWeightUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_1Normal As String
        Get
            ' Returns the V.k. weight-per-unit placeholder.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the V.k. weight-per-unit placeholder independently of the E.k. one.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoWeightUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_3ToolTipNormal As String
        Get
            ' Reads the V.k. weight-per-unit tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. weight-per-unit tooltip as supplied.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoWeightArticle -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Gewicht per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_1Normal As String
        Get
            ' Returns the V.k. weight-per-article placeholder.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the V.k. weight-per-article placeholder without checks.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoWeightArticle -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Gewicht per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_3ToolTipNormal As String
        Get
            ' Reads the V.k. weight-per-article tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. weight-per-article tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoVolumeUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Volumen per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_1Normal As String
        Get
            ' Returns the V.k. volume-per-unit placeholder.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the V.k. volume-per-unit placeholder, overwriting the previous text.
            Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoVolumeUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Volumen per Verpackungseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_3ToolTipNormal As String
        Get
            ' Reads the V.k. volume-per-unit tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. volume-per-unit tooltip as given.
            Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoVolumeArticle -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Volumen per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_1Normal As String
        Get
            ' Returns the V.k. volume-per-article placeholder.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the V.k. volume-per-article placeholder without validation.
            Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoVolumeArticle -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Volumen per Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_3ToolTipNormal As String
        Get
            ' Reads the V.k. volume-per-article tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. volume-per-article tooltip unchanged.
            Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoPriceUnit -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Preiseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_1Normal As String
        Get
            ' Returns the V.k. price-unit placeholder, distinct from the E.k. price-unit one.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_1Normal_Private
        End Get
        Set(value As String)
            ' Writes the V.k. price-unit placeholder only; the E.k. value stays as it was.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoPriceUnit -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Preiseinheit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_3ToolTipNormal As String
        Get
            ' Reads the V.k. price-unit tooltip.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. price-unit tooltip as supplied.
            Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoCoveringBox -> Attibute: PlaceholderText
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'V.k. Umkarton-Info' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_1Normal As String
        Get
            ' Returns the V.k. covering-box info placeholder, the final placeholder property in
            ' this region.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_1Normal_Private
        End Get
        Set(value As String)
            ' Sets the V.k. covering-box placeholder; unlike the E.k. group, the V.k. group has no
            ' weight-per-covering-box or inner-package properties.
            Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wert aus CH_SalesList\Controls\ArticleInfo\TextBox_ArticleSalesInfoCoveringBox -> Attibute: toolTip
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'V.k. Umkarton-Info' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_3ToolTipNormal As String
        Get
            ' Reads the V.k. covering-box tooltip, the last getter in this region.
            Return Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the V.k. covering-box tooltip unchanged; any new property added after it
            ' needs a matching backing field and the same Category and Description attributes so
            ' that it appears in the same property-grid group.
            Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region


End Class
