' Holds the caption texts for the sample-piece screen ("Main_Model") and the customer
' special-condition screen as properties of the partial LanguageOptions class. Every property is a
' plain pass-through: the getter returns its backing field and the setter overwrites it, with no
' validation, conversion or change notification. The Category, Description and
' DesignerSerializationVisibility attributes decide how a PropertyGrid groups and explains each
' value and how the designer serializer persists it. The value type follows the control kind:
' buttons use TextType, labels and the checkbox use Text, and list-view column headers use plain
' String. No call order is required, because the properties are independent of one another.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Button caption for the sample-piece screen. The Category value puts it in the same
    ''' PropertyGrid group as the column headers below. Content visibility makes the designer write
    ''' out the members of the TextType object rather than a reference to it, so edits to its inner
    ''' values made in the grid are the ones persisted. Overridable lets a subclass replace either
    ''' accessor, so reading through this type may not return the stored field.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Musterstück' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Model As TextType
        Get
            ' Returns the field as stored, with no fallback or default substitution, so whatever
            ' was last assigned is what the screen receives.
            Return _btn_Main_Model
        End Get
        Set(value As TextType)
            ' Stores the value as given. Nothing is not rejected here, so a caller that clears the
            ' caption passes that state on to every reader.
            _btn_Main_Model = value
        End Set
    End Property

    ''' <summary>
    ''' First list-view column header. Column headers are typed as plain String, so assigning one
    ''' needs no wrapper object, unlike the TextType and Text captions elsewhere in this class.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleNumber As String
        Get
            Return _lsv_clm_Main_Model_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the supplier's own article number. It is kept separate from the internal article
    ''' number above, so the two columns can carry different captions.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Lieferant-Artikelnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_DistributorArticleNumber As String
        Get
            Return _lsv_clm_Main_Model_DistributorArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article-code column. The property holds only caption text; nothing here binds
    ''' it to a column position, width or data field.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleCode As String
        Get
            Return _lsv_clm_Main_Model_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the match-code column. Like every column header in this group, the setter accepts
    ''' any string, including an empty one, without checking it.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_MatchCode As String
        Get
            Return _lsv_clm_Main_Model_MatchCode
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_MatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' First of five article-description headers. They are five separate properties rather than an
    ''' indexed collection, so adding a sixth description column means adding a new property and
    ''' backing field.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelbezeichnung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleDescription1 As String
        Get
            Return _lsv_clm_Main_Model_ArticleDescription1
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the second article description. It follows the same pass-through pattern as
    ''' description 1.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelbezeichnung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleDescription2 As String
        Get
            Return _lsv_clm_Main_Model_ArticleDescription2
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the third article description, grouped under "Main_Model" with the other
    ''' description headers.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelbezeichnung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleDescription3 As String
        Get
            Return _lsv_clm_Main_Model_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the fourth article description.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelbezeichnung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleDescription4 As String
        Get
            Return _lsv_clm_Main_Model_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the fifth and last article description in this group.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Artikelbezeichnung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_ArticleDescription5 As String
        Get
            Return _lsv_clm_Main_Model_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the supplier column. It is distinct from the supplier article-number header
    ''' declared earlier.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_Distributor As String
        Get
            Return _lsv_clm_Main_Model_Distributor
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Per its description, this header labels the date of the first document of the selected
    ''' document type. The type choice itself is not stored here; only the caption is.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Erstplatzierung (Datum erster Beleg ausgewählter Belegart)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PlacedDate As String
        Get
            Return _lsv_clm_Main_Model_PlacedDate
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PlacedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the document number of that same first document. It pairs with the date header
    ''' above.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Beleg-Nr. (Belegnummer erster Beleg ausgewählter Belegart)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PlacedNumber As String
        Get
            Return _lsv_clm_Main_Model_PlacedNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PlacedNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the free document number of the first document. It is kept apart from the regular
    ''' document number so that each column can be labelled independently.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Freie Beleg-Nr. (Freie Belegnummer erster Beleg ausgewählter Belegart)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PlacedNumberFree As String
        Get
            Return _lsv_clm_Main_Model_PlacedNumberFree
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PlacedNumberFree = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the first-placement invoice date. Together with the next property it forms a
    ''' first/last pair, so renaming one usually calls for renaming its counterpart.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Erstplatzierung ((Rechnung)Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PlacedBillDate_First As String
        Get
            Return _lsv_clm_Main_Model_PlacedBillDate_First
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PlacedBillDate_First = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the last-placement invoice date, the second half of the pair started above.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Letztplatzierung ((Rechnung)Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PlacedBillDate_Last As String
        Get
            Return _lsv_clm_Main_Model_PlacedBillDate_Last
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PlacedBillDate_Last = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the sample-piece figures: quantity, average price, sum, allowance sum and net sum.
    ''' The sales headers further down mirror this set one for one.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Musterstück-Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_LotModel As String
        Get
            Return _lsv_clm_Main_Model_LotModel
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_LotModel = value
        End Set
    End Property

    ''' <summary>
    ''' Per its description, this column shows an average price, not a unit price. The caption text
    ''' should say so.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Musterstück-Preis (Durchschnitt)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PriceModel As String
        Get
            Return _lsv_clm_Main_Model_PriceModel
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PriceModel = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sample-piece sum column.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Musterstück-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_SumModel As String
        Get
            Return _lsv_clm_Main_Model_SumModel
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_SumModel = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sample-piece allowance-sum column.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Musterstück-Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_AllowanceSumModel As String
        Get
            Return _lsv_clm_Main_Model_AllowanceSumModel
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_AllowanceSumModel = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sample-piece net-sum column, which closes the sample-piece figures.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Musterstück-Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_NetModel As String
        Get
            Return _lsv_clm_Main_Model_NetModel
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_NetModel = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the sales figures, which mirror the sample-piece quantity, price, sum, allowance and
    ''' net headers above. Keeping both sets worded alike keeps the paired columns readable.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Verkaufs-Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_LotSales As String
        Get
            Return _lsv_clm_Main_Model_LotSales
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_LotSales = value
        End Set
    End Property

    ''' <summary>
    ''' As with the sample-piece price, the description marks this column as an average sales price.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Verkaufs-Preis (Durchschnitt)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_PriceSales As String
        Get
            Return _lsv_clm_Main_Model_PriceSales
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_PriceSales = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sales sum column.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Verkaufs-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_SumSales As String
        Get
            Return _lsv_clm_Main_Model_SumSales
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_SumSales = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sales allowance-sum column.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Verkaufs-Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_AllowanceSumSales As String
        Get
            Return _lsv_clm_Main_Model_AllowanceSumSales
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_AllowanceSumSales = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sales net-sum column, the last list-view header in the sample-piece group.
    ''' </summary>
    <Category("Main_Model")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Musterstück - Verkaufs-Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Model_NetSales As String
        Get
            Return _lsv_clm_Main_Model_NetSales
        End Get
        Set(value As String)
            _lsv_clm_Main_Model_NetSales = value
        End Set
    End Property

    ''' <summary>
    ''' Checkbox caption for also showing deactivated records. Despite its name, its Category is
    ''' "CheckBox", so the PropertyGrid lists it apart from the other sample-piece captions. It is
    ''' typed Text, like the labels.
    ''' </summary>
    <Category("CheckBox")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Haupt - Musterstück - Deaktive Datensätze mit anzeigen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Model_WithDeactiveRecords As Text
        Get
            Return _chk_Main_Model_WithDeactiveRecords
        End Get
        Set(value As Text)
            _chk_Main_Model_WithDeactiveRecords = value
        End Set
    End Property

    ''' <summary>
    ''' Button caption that opens the special-condition area. It is filed under its own
    ''' "Main_Customer_SpecialCondition" category, separate from the sample-piece group above.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderkondition' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialCondition As TextType
        Get
            Return _btn_Main_Customer_SpecialCondition
        End Get
        Set(value As TextType)
            _btn_Main_Customer_SpecialCondition = value
        End Set
    End Property

    ''' <summary>
    ''' Per its description, this button caption is for the purchase prices of the selected article.
    ''' Its Category carries the "_BaseInfo" suffix rather than the plain special-condition
    ''' category.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition_BaseInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderkondition - E.K. Preise des ausgewählten Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialCondition_BaseInfo As TextType
        Get
            Return _btn_Main_Customer_SpecialCondition_BaseInfo
        End Get
        Set(value As TextType)
            _btn_Main_Customer_SpecialCondition_BaseInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sales-prices button. It shares the "_BaseInfo" category with the
    ''' purchase-prices button, so the grid shows both buttons together even though the name says
    ''' SalesInfo.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition_BaseInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderkondition - V.K. Preise des ausgewählten Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialCondition_SalesInfo As TextType
        Get
            Return _btn_Main_Customer_SpecialCondition_SalesInfo
        End Get
        Set(value As TextType)
            _btn_Main_Customer_SpecialCondition_SalesInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label for the special-condition screen, typed Text like the other labels in this
    ''' group.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Headline As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Carries the same description text as the headline above, so in the PropertyGrid only the
    ''' property name tells the two apart. Check the name before editing.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Headline_Register As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the condition type, which its description gives as either price or discount. Only
    ''' the label text is held here, not the chosen type.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Art der Kondition (Preis oder Rabatt)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_ConditionType As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_ConditionType
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_ConditionType = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the expiry ("valid until") date of a special condition.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Gültigkeit bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_DateOfExpiry As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_DateOfExpiry
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_DateOfExpiry = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the article field of a special condition.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Article As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_Article
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_Article = value
        End Set
    End Property

    ''' <summary>
    ''' First of five labels for the customer's own article descriptions. As with the column
    ''' headers, they are separate properties, so extending the set means new members.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 1 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleDescription1 As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription1
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's second article description.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 2 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleDescription2 As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription2
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's third article description.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 3 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleDescription3 As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription3
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's fourth article description.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 4 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleDescription4 As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription4
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's fifth article description, the last of the set.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 5 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleDescription5 As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription5
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's own article number. It is distinct from the internal article-number
    ''' column header in the sample-piece group.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelnummer des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleNumber As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleNumber
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's own article code.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Artikelcode des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_CustomerArticleCode As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_CustomerArticleCode
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_CustomerArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the price-info field. It is separate from the net-price label that follows, so the
    ''' two can be worded differently.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Preis-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_PriceInfo As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_PriceInfo
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_PriceInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the customer's price, which its description marks as net. This is the last caption
    ''' in the class portion and follows the same unchecked get/set pattern as all the others.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Price As Text
        Get
            Return _lbl_Main_Customer_SpecialCondition_Price
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialCondition_Price = value
        End Set
    End Property

End Class
