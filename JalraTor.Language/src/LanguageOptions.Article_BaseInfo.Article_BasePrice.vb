Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "CTRLs"

#Region "ArticleView - Registers - Base-Info"

    ''' <summary>
    ''' All entries with Category "Article_BaseInfo" form one group in the property grid: text
    ''' fields, list columns and messages. A caption whose category string is spelled
    ''' differently appears in a separate group.
    ''' </summary>
    Private _txt_Article_BaseInfo_InfoCoveringBox As Text
    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes designer serialization write the members
    ''' of the returned object rather than assign a new object through the setter. Every caption
    ''' property here carries it, so a new property should copy the same three attributes to be
    ''' grouped, described and serialized like its siblings.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Umkarton-Info' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_InfoCoveringBox As Text
        Get
            ' A derived language class that overrides this property cannot read the Private
            ' field. It reaches the stored caption only through MyBase, or it has to keep its
            ' own storage.
            Return _txt_Article_BaseInfo_InfoCoveringBox
        End Get
        Set(value As Text)
            ' The setter stores any value, Nothing or an empty caption included, without a
            ' check, and raises no change notification. A view that has already read the
            ' caption will not see the new value by itself.
            _txt_Article_BaseInfo_InfoCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' The covering-box weight caption is a separate Text from the covering-box info caption above.
    ''' The list column with the same German label, lsv_clm_Article_BaseInfo_WeightCoveringBox,
    ''' keeps a third value that is set on its own.
    ''' </summary>
    Private _txt_Article_BaseInfo_WeightCoveringBox As Text
    ''' <summary>
    ''' Both attribute groups apply to this one property. Visual Basic lets attributes be split over
    ''' several angle-bracket groups joined by a line continuation, and their order does not change
    ''' what the property grid reads from them.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Umkarton-Gewicht' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightCoveringBox As Text
        Get
            ' Nothing is created on demand and there is no fallback. The getter returns exactly
            ' what the setter last stored, and before any assignment it returns the default value
            ' of a Text field.
            Return _txt_Article_BaseInfo_WeightCoveringBox
        End Get
        Set(value As Text)
            ' An Overrides of a read-write property must declare both Get and Set in Visual Basic.
            ' A derived class that changes only the reading side must still write a setter,
            ' usually forwarding to MyBase.txt_Article_BaseInfo_WeightCoveringBox so this field
            ' stays filled.
            _txt_Article_BaseInfo_WeightCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' Inner packages are numbered 1 to 3. Each number has an Info caption and a Weight
    ''' caption, both as a text field and as a list column. There is no caption for a fourth
    ''' inner package.
    ''' </summary>
    Private _txt_Article_BaseInfo_InfoInnerPackages1 As Text
    ''' <summary>
    ''' The Description argument is a compile-time constant. The German help text under the grid is
    ''' therefore the same for every class derived from this one, and only the stored caption
    ''' differs per language.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 1' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_InfoInnerPackages1 As Text
        Get
            ' Only the digit in the property name ties this caption to inner package 1. No index
            ' or array sits behind the three numbered captions, so each one is read and written by
            ' its own name.
            Return _txt_Article_BaseInfo_InfoInnerPackages1
        End Get
        Set(value As Text)
            ' This assignment does not touch the column caption
            ' lsv_clm_Article_BaseInfo_InfoInnerPackages1. A translation that should change both
            ' must set both properties.
            _txt_Article_BaseInfo_InfoInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Info caption for inner package 2. It is stored and returned unchanged, in the same way as
    ''' its neighbours for packages 1 and 3.
    ''' </summary>
    Private _txt_Article_BaseInfo_InfoInnerPackages2 As Text
    ''' <summary>
    ''' Keep the Category string exactly "Article_BaseInfo", with the same case and underscore. The
    ''' grid groups properties by comparing these strings, so any variation opens a new group.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 2' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_InfoInnerPackages2 As Text
        Get
            Return _txt_Article_BaseInfo_InfoInnerPackages2
        End Get
        Set(value As Text)
            ' As with every setter in this class, the new value replaces the old one at once. The
            ' previous caption is not kept anywhere, so there is no undo at this level.
            _txt_Article_BaseInfo_InfoInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Inner package 3 has the last numbered Info caption. A fourth package would need its own
    ''' field and property with the same three attributes, a Weight caption, and two list-column
    ''' properties to match.
    ''' </summary>
    Private _txt_Article_BaseInfo_InfoInnerPackages3 As Text
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 3' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_InfoInnerPackages3 As Text
        Get
            ' Callers that loop over packages 1 to 3 have to name each of the three Info
            ' properties in turn, because the class offers no indexed access to them.
            Return _txt_Article_BaseInfo_InfoInnerPackages3
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_InfoInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' The text-field weight captions are named WeightInnerPackages1 to WeightInnerPackages3 with
    ''' no exception. The irregular spelling applies only to one list column further down.
    ''' </summary>
    Private _txt_Article_BaseInfo_WeightInnerPackages1 As Text
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 1' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightInnerPackages1 As Text
        Get
            ' The property is Overridable, so a caller holding a LanguageOptions reference gets
            ' whatever the actual object's override returns. That is not necessarily this field.
            Return _txt_Article_BaseInfo_WeightInnerPackages1
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_WeightInnerPackages1 = value
        End Set
    End Property

    Private _txt_Article_BaseInfo_WeightInnerPackages2 As Text
    ''' <summary>
    ''' The Description is what the grid help pane shows when this property is selected. Changing it
    ''' alters only that help text, never the caption stored for inner package 2.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 2' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightInnerPackages2 As Text
        Get
            Return _txt_Article_BaseInfo_WeightInnerPackages2
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_WeightInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Weight caption for inner package 3, the last of the three text-field weight captions. Its
    ''' list-column counterpart is lsv_clm_Article_BaseInfo_WeightInnerPackages3.
    ''' </summary>
    Private _txt_Article_BaseInfo_WeightInnerPackages3 As Text
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 3' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_WeightInnerPackages3 As Text
        Get
            ' If nothing has been stored, the caller receives the field's default value. No text
            ' in German or any other language is put in its place here.
            Return _txt_Article_BaseInfo_WeightInnerPackages3
        End Get
        Set(value As Text)
            _txt_Article_BaseInfo_WeightInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' Package code and price information appear both as a text field here and as a list column
    ''' below. The two captions are kept in different properties.
    ''' </summary>
    Private _txt_Article_BaseInfo_PackageCode As Text
    ''' <summary>
    ''' Package-code caption for the text field. The column caption with the same German label is
    ''' lsv_clm_Article_BaseInfo_PackageCode, and it is typed String rather than Text.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Verpackungs-Code' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_PackageCode As Text
        Get
            Return _txt_Article_BaseInfo_PackageCode
        End Get
        Set(value As Text)
            ' The setter does not check the value against the column caption for the package code,
            ' so the two may hold different wording.
            _txt_Article_BaseInfo_PackageCode = value
        End Set
    End Property

    ''' <summary>
    ''' This price-information caption belongs to the base-info group. The tier-price screen has its
    ''' own "Preis-Information" label, lbl_Article_BasePrice_Info, in the Article_BasePrice
    ''' category, and the two are not linked.
    ''' </summary>
    Private _txt_Article_BaseInfo_PriceInfo As Text
    <System.ComponentModel.Category("Article_BaseInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K.-Information - Preis-Information' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BaseInfo_PriceInfo As Text
        Get
            Return _txt_Article_BaseInfo_PriceInfo
        End Get
        Set(value As Text)
            ' Storing here changes only the base-info text-field caption. The column caption
            ' lsv_clm_Article_BaseInfo_PriceInfo keeps its own value.
            _txt_Article_BaseInfo_PriceInfo = value
        End Set
    End Property
#End Region

#Region "ArticleView - Registers - Base-Info - ListViews"

    ''' <summary>
    ''' Column captions are plain String, while the text-field captions above are Text. For the
    ''' same field, the text-field caption and the column caption are separate properties, so
    ''' changing one leaves the other as it was.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_Distributor As String
    ''' <summary>
    ''' Distributor column caption, described in German as "Lieferant". The text-field captions
    ''' above include no distributor entry, so among the captions shown here this String is the only
    ''' one for that field.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Lieferant' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_Distributor As String
        Get
            ' A String field without an initializer reads as Nothing until it is set. In Visual
            ' Basic, comparing it to "" with = gives True, but calling .Length on it throws, so
            ' callers should test with String.IsNullOrEmpty.
            Return _lsv_clm_Article_BaseInfo_Distributor
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' The net price and the cost price are separate columns with separate captions.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_NetPrice As String
    ''' <summary>
    ''' The column header shows whatever string is stored here, an empty one included. Nothing in
    ''' the property supplies "Netto-Preis" when the value is missing.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Netto-Preis' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_NetPrice As String
        Get
            Return _lsv_clm_Article_BaseInfo_NetPrice
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_NetPrice = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_CostPrice As String
    ''' <summary>
    ''' Cost-price column, described as "Einstand-Preis". Its caption is kept apart from the
    ''' net-price column above, and the two may be worded freely.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Einstand-Preis' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_CostPrice As String
        Get
            Return _lsv_clm_Article_BaseInfo_CostPrice
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_CostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' Packaging-unit column ("Verpackungseinheit"). The LotPerUnit, WeightPerUnit and
    ''' VolumePerUnit columns refer to this same unit in their descriptions.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_Unit As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Verpackungseinheit' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_Unit As String
        Get
            Return _lsv_clm_Article_BaseInfo_Unit
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_Unit = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the quantity per packaging unit. Like all column captions here it is a plain
    ''' String, with no formatting or unit text added on read.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_LotPerUnit As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_LotPerUnit As String
        Get
            Return _lsv_clm_Article_BaseInfo_LotPerUnit
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_LotPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Weight per packaging unit. Its per-article counterpart follows below, and each of the two
    ''' has its own independent caption.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_WeightPerUnit As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Gewicht per Verpackungseinheit' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightPerUnit As String
        Get
            Return _lsv_clm_Article_BaseInfo_WeightPerUnit
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Use the property name as written when referring to this column. The grid help shows the
    ''' German text from the Description attribute for it.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_WeightPerArticle As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Menge per Artikel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightPerArticle As String
        Get
            Return _lsv_clm_Article_BaseInfo_WeightPerArticle
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightPerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Volume per packaging unit, paired with the per-article volume column below. The two captions
    ''' are stored separately.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_VolumePerUnit As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Volumen per Verpackungseinheit' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_VolumePerUnit As String
        Get
            Return _lsv_clm_Article_BaseInfo_VolumePerUnit
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_VolumePerUnit = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_VolumePerArticle As String
    ''' <summary>
    ''' The per-article volume caption sits in the same Article_BaseInfo grid group as the per-unit
    ''' captions because it carries the same Category string.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Volumen per Artikel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_VolumePerArticle As String
        Get
            Return _lsv_clm_Article_BaseInfo_VolumePerArticle
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_VolumePerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Length, width and height of the article are three separate columns. Each needs its own
    ''' caption.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_Dimensions_Length As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Abmaße des Artikels - Länge' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_Dimensions_Length As String
        Get
            ' Only the caption text is kept. A unit such as a length measure is not added by this
            ' getter, so any unit the header should show has to be part of the stored string.
            Return _lsv_clm_Article_BaseInfo_Dimensions_Length
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_Dimensions_Length = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_Dimensions_Width As String
    ''' <summary>
    ''' Width caption, the second of the three dimension columns. It has its own Description, so the
    ''' grid help names "Breite" for it.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Abmaße des Artikels - Breite' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_Dimensions_Width As String
        Get
            Return _lsv_clm_Article_BaseInfo_Dimensions_Width
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_Dimensions_Width = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_Dimensions_Height As String
    ''' <summary>
    ''' Height caption, the last dimension column. Length, width and height can each be translated
    ''' without affecting the other two.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Abmaße des Artikels - Höhe' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_Dimensions_Height As String
        Get
            Return _lsv_clm_Article_BaseInfo_Dimensions_Height
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_Dimensions_Height = value
        End Set
    End Property

    ''' <summary>
    ''' The covering-box info and weight also appear as text-field captions further up. These
    ''' column captions are edited separately from them.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_InfoCoveringBox As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Umkarton-Info' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_InfoCoveringBox As String
        Get
            ' The getter returns the column caption only. The text-field caption
            ' txt_Article_BaseInfo_InfoCoveringBox, with the same German label, is read through
            ' its own property.
            Return _lsv_clm_Article_BaseInfo_InfoCoveringBox
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_InfoCoveringBox = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_WeightCoveringBox As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Umkarton-Gewicht' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightCoveringBox As String
        Get
            ' Column caption for the covering-box weight. Reading it does not consult the
            ' text-field caption txt_Article_BaseInfo_WeightCoveringBox.
            Return _lsv_clm_Article_BaseInfo_WeightCoveringBox
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightCoveringBox = value
        End Set
    End Property

    ''' <summary>
    ''' The column captions for inner packages follow the text fields: Info and Weight for packages
    ''' 1 to 3, six String properties in all, each set on its own.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_InfoInnerPackages1 As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 1' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_InfoInnerPackages1 As String
        Get
            Return _lsv_clm_Article_BaseInfo_InfoInnerPackages1
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_InfoInnerPackages1 = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_InfoInnerPackages2 As String
    ''' <summary>
    ''' Description for the package 2 info column. It matches the text-field description except for
    ''' "List-View-Columns", which is what tells the two apart in the grid help.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 2' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_InfoInnerPackages2 As String
        Get
            Return _lsv_clm_Article_BaseInfo_InfoInnerPackages2
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_InfoInnerPackages2 = value
        End Set
    End Property

    ''' <summary>
    ''' Info column caption for inner package 3, the last of the three Info columns.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_InfoInnerPackages3 As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 3' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_InfoInnerPackages3 As String
        Get
            Return _lsv_clm_Article_BaseInfo_InfoInnerPackages3
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_InfoInnerPackages3 = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_WeightInnerPackages1 As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 1' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightInnerPackages1 As String
        Get
            ' The weight column for inner package 1 uses the regular Weight spelling, unlike the
            ' one for package 2.
            Return _lsv_clm_Article_BaseInfo_WeightInnerPackages1
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightInnerPackages1 = value
        End Set
    End Property

    ''' <summary>
    ''' Refer to this column by its name as written. It has "WeightInfo" where the columns for
    ''' inner packages 1 and 3 have "Weight". Code that builds the member name from the package
    ''' number would not find this one.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_WeightInfoInnerPackages2 As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 2' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightInfoInnerPackages2 As String
        Get
            ' The field, the property and both accessors all carry the WeightInfo spelling.
            ' Renaming it means changing all of them together, along with every caller that uses
            ' the name.
            Return _lsv_clm_Article_BaseInfo_WeightInfoInnerPackages2
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightInfoInnerPackages2 = value
        End Set
    End Property

    Private _lsv_clm_Article_BaseInfo_WeightInnerPackages3 As String
    ''' <summary>
    ''' The package 3 weight column uses the regular name again, so only package 2 stands out among
    ''' the three weight columns.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 3' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_WeightInnerPackages3 As String
        Get
            Return _lsv_clm_Article_BaseInfo_WeightInnerPackages3
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_WeightInnerPackages3 = value
        End Set
    End Property

    ''' <summary>
    ''' Package-code column caption. The Text-typed text-field caption for the same label appears
    ''' further up under another property.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_PackageCode As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Verpackungs-Code' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_PackageCode As String
        Get
            Return _lsv_clm_Article_BaseInfo_PackageCode
        End Get
        Set(value As String)
            _lsv_clm_Article_BaseInfo_PackageCode = value
        End Set
    End Property

    ''' <summary>
    ''' Price-information column caption, the last column caption in the base-info group. A new
    ''' column added here needs the same Category string to appear in that group.
    ''' </summary>
    Private _lsv_clm_Article_BaseInfo_PriceInfo As String
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K.-Information - Preis-Information' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BaseInfo_PriceInfo As String
        Get
            Return _lsv_clm_Article_BaseInfo_PriceInfo
        End Get
        Set(value As String)
            ' Nothing links this setter to txt_Article_BaseInfo_PriceInfo. Updating the column
            ' caption leaves the text-field caption unchanged.
            _lsv_clm_Article_BaseInfo_PriceInfo = value
        End Set
    End Property

#End Region

#Region "ArticleView - Registers - Base-Info - MSGs"

    ''' <summary>
    ''' The #return# placeholder named in the description is stored exactly as typed; nothing in
    ''' this property turns it into a line break, so the text keeps the placeholder until
    ''' whatever shows the message replaces it.
    ''' </summary>
    Private _msg_Article_BaseInfo_Delete As String
    ''' <summary>
    ''' Attribute arguments must be constant expressions. Joining the text with &amp; vbNewLine
    ''' compiles because vbNewLine is a constant, so runtime values cannot be used to build the
    ''' description.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K.-Information - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_BaseInfo_Delete As String
        Get
            ' The returned message still holds any #return# tokens. A caller that shows this
            ' string directly would show the token as literal text.
            Return _msg_Article_BaseInfo_Delete
        End Get
        Set(value As String)
            ' Keep the token spelled #return#, as the description gives it. The setter accepts
            ' text with or without the token and with any number of them.
            _msg_Article_BaseInfo_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message also keeps #return# as typed, and the setter does not check it. The
    ''' vbNewLine in the description splits the grid help into two lines, with the placeholder
    ''' hint on the second.
    ''' </summary>
    Private _msg_Article_BaseInfo_DoubleRecord As String
    ''' <summary>
    ''' Message for a duplicate purchase-information entry of one distributor. It sits in the same
    ''' Article_BaseInfo group as the captions, not in a group of its own.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K.-Information - Doppelte E.K.-Information eines Lieferanten' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_BaseInfo_DoubleRecord As String
        Get
            ' Like the delete message, this one is returned as stored, with placeholders still in
            ' place. If it was never set, it reads as Nothing.
            Return _msg_Article_BaseInfo_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_BaseInfo_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "ArticleView - Registers - BasePrice"

    ''' <summary>
    ''' The button caption is typed TextType, not Text like the labels or String like the
    ''' columns. A value assigned here must be a TextType. It sits in the "Article_BasePrice"
    ''' category together with the tier-price labels, apart from the base-info group.
    ''' </summary>
    Private _btn_Article_BasePrice As TextType
    ''' <summary>
    ''' The Category "Article_BasePrice" opens a second grid group. A misspelled copy of it would
    ''' split the tier-price captions into two groups.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - E.K. Staffel-Preise' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_BasePrice As TextType
        Get
            ' Code that handles captions generically gets a TextType here, not the Text returned
            ' by the labels on the same screen, so it has to accept both types.
            Return _btn_Article_BasePrice
        End Get
        Set(value As TextType)
            _btn_Article_BasePrice = value
        End Set
    End Property

#End Region

#Region "ArticleView - Registers - BasePrice - Labels"

    ''' <summary>
    ''' Labels on the tier-price screen use Text, like the base-info text fields, and are
    ''' grouped under "Article_BasePrice" in the grid.
    ''' </summary>
    Private _lbl_Article_BasePrice_Headline As Text
    ''' <summary>
    ''' Headline label for the tier-price screen, distinct from the headline above the listing.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Headline As Text
        Get
            ' The Text returned here is whatever was last assigned. Its default applies until some
            ' code sets it.
            Return _lbl_Article_BasePrice_Headline
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The screen heading and the heading above the listing are separate captions. Both can be
    ''' set to the same text, but that does not happen here.
    ''' </summary>
    Private _lbl_Article_BasePrice_Headline_Register As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Headline_Register As Text
        Get
            ' Reading the listing headline does not fall back to lbl_Article_BasePrice_Headline
            ' when this one is empty.
            Return _lbl_Article_BasePrice_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' ValidFrom ("gültig seit") and Scale_Headline ("gültig ab") have similar German wording
    ''' but are separate captions. Changing one does not change the other.
    ''' </summary>
    Private _lbl_Article_BasePrice_ValidFrom As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Preis gültig seit' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_ValidFrom As Text
        Get
            ' The caption is returned unchanged. No date or date format is joined to it here, so
            ' any date shown next to it comes from elsewhere.
            Return _lbl_Article_BasePrice_ValidFrom
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_ValidFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Price-information label on the tier-price screen, typed Text and grouped under
    ''' Article_BasePrice.
    ''' </summary>
    Private _lbl_Article_BasePrice_Info As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Preis-Information' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Info As Text
        Get
            Return _lbl_Article_BasePrice_Info
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_Info = value
        End Set
    End Property

    Private _lbl_Article_BasePrice_PriceCategory As Text
    ''' <summary>
    ''' The Description calls this the "Preis-Kategorie" label. Only the help text uses that
    ''' wording, while code must use the property name.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Preis-Kategorie' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_PriceCategory As Text
        Get
            Return _lbl_Article_BasePrice_PriceCategory
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Label described as "Beleg-Merkmal". The property name and the German label are worded
    ''' differently, so search by property name when looking for uses.
    ''' </summary>
    Private _lbl_Article_BasePrice_DocumentNote As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Beleg-Merkmal' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_DocumentNote As Text
        Get
            Return _lbl_Article_BasePrice_DocumentNote
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the single price without tiers, not for the tier list headed by
    ''' Scale_Headline and Price_Headline.
    ''' </summary>
    Private _lbl_Article_BasePrice_Price As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Preis (ohne Staffel)' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Price As Text
        Get
            ' Returns the caption for the single, untiered price. The tier list reads its headings
            ' from the two properties below instead.
            Return _lbl_Article_BasePrice_Price
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Scale_Headline heads the column of tier thresholds in the tier list, and Price_Headline
    ''' heads the column of the prices that go with them.
    ''' </summary>
    Private _lbl_Article_BasePrice_Scale_Headline As Text
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Preis gültig ab - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Scale_Headline As Text
        Get
            ' Heading for the threshold column of the tier list. It is stored apart from
            ' lbl_Article_BasePrice_ValidFrom even though the German wording is close.
            Return _lbl_Article_BasePrice_Scale_Headline
        End Get
        Set(value As Text)
            _lbl_Article_BasePrice_Scale_Headline = value
        End Set
    End Property

    Private _lbl_Article_BasePrice_Price_Headline As Text
    ''' <summary>
    ''' Price_Headline is the last tier-price label. New labels for this screen also need Category
    ''' "Article_BasePrice" to be grouped with the others.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Staffel-Preise - Staffel-Preis - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_BasePrice_Price_Headline As Text
        Get
            Return _lbl_Article_BasePrice_Price_Headline
        End Get
        Set(value As Text)
            ' As with every setter in this class, the value is stored without notification, so an
            ' open tier-price view keeps its old heading until it reads this property again.
            _lbl_Article_BasePrice_Price_Headline = value
        End Set
    End Property

#End Region

#End Region

End Class
