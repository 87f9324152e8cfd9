' Holds part of a language catalogue: header strings for the list-view columns of the inward goods
' movement position view, message templates for that view, and caption objects for the button and
' labels of the distributor provision info view. Each entry is an Overridable property that wraps
' a backing field. Its Get returns the field and its Set stores the value unchanged, so the
' object's fields are the only shared state and there is no required order of calls. The Category
' attributes use the region names, so a property grid groups the entries that way, and the
' Description attributes give the German help text shown beside them. Nothing here validates,
' defaults or fills in placeholders.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "InwardGoodsMovement"

    ''' <summary>
    ''' Header for the net-sum column of the new delivery. The Category text must match the other
    ''' entries of this region character for character. A property grid makes one group per distinct
    ''' category string, so "InwardGoodMovement" would show this entry alone in a second group.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position -neue Lieferung -  Netto-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_NewDelivery_NetSum As String
        Get
            ' Returns the field exactly as stored. An empty or unset caption goes to the caller as
            ' it is, with no fallback text.
            Return Me._lsv_clm_InwardGoodsMovement_Position_NewDelivery_NetSum
        End Get
        Set(value As String)
            ' Stores the caption verbatim, with no trimming, length limit or rejection of Nothing.
            ' Code that builds the column header must cope with whatever was assigned.
            Me._lsv_clm_InwardGoodsMovement_Position_NewDelivery_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the quantity column of earlier deliveries. The OldDelivery block in this region
    ''' has captions for quantity, price, sum, allowance percent, allowance sum and net sum, so six
    ''' related columns share this prefix.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Menge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_Lot As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Lot
        End Get
        Set(value As String)
            ' Overwrites only this field. The other OldDelivery captions keep their values.
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the price column of earlier deliveries. Like every list-view caption in this
    ''' region it is a plain String, so a translation supplies only the header text and carries no
    ''' formatting or width information.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Preis' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_Price As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Price
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sum of earlier deliveries. It is kept apart from the OldDelivery_NetSum
    ''' caption below, so the gross and net columns can carry different wording.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_Sum As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Sum
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the discount-rate column of earlier deliveries. Its partner
    ''' OldDelivery_AllowanceSum holds the discount-amount header, so each of the two columns has
    ''' its own caption.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Rabatt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowancePercent As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowancePercent
        End Get
        Set(value As String)
            ' Setting the percent caption does not touch the AllowanceSum caption. Each setter
            ' writes only its own field.
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowancePercent = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the discount-amount column of earlier deliveries. It is the amount counterpart of
    ''' OldDelivery_AllowancePercent.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Rabatt-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowanceSum As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowanceSum
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the net-sum column of earlier deliveries, the last of the six OldDelivery
    ''' captions in this region.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - bisherige Lieferungen - Netto-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_OldDelivery_NetSum As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_NetSum
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_OldDelivery_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the quantity column of the total delivery. It is the only TotalDelivery entry
    ''' declared in this region.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Gesamte Lieferung - Menge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_TotalDelivery_Lot As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_TotalDelivery_Lot
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_TotalDelivery_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the position identifier column. It is separate from the position number caption
    ''' that follows, so the two columns can show different wording even though both refer to the
    ''' position.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Positions-Id' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_PositionId As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_PositionId
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_PositionId = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the position number column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Positions-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_PositionNumber As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_PositionNumber
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_PositionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the internal article number column. The supplier's own article number has its own
    ''' caption in DistributorArticleNumber, so the two number columns can be told apart.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleNumber As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleNumber
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the supplier article number column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Lieferant-Artikel-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_DistributorArticleNumber As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_DistributorArticleNumber
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article code column. It is distinct from the matchcode caption below.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Code' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleCode As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleCode
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article matchcode column. The name is used as it stands.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleMatchcode As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleMatchcode
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The five article description captions, 1 through 5, follow one pattern. Only the trailing
    ''' digit differs in the property name, the backing field and the description text. Adding a
    ''' sixth means changing all three places, or the grid pairs a property with the wrong help
    ''' text.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Bezeichnung 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleDescription1 As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription1
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second article description header, built on the same pattern as the first.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Bezeichnung 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleDescription2 As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription2
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third article description header.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Bezeichnung 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleDescription3 As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription3
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth article description header.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Bezeichnung 4' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleDescription4 As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription4
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Fifth and last article description header.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Artikel-Bezeichnung 5' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_ArticleDescription5 As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription5
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the supplier column of the position list.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Lieferant' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Distributor As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Distributor
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the price-unit column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Preis-Einheit' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_PriceUnit As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_PriceUnit
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_PriceUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the material group column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Warengruppe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_MaterialGroup As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_MaterialGroup
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_MaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' The description calls this the ordered quantity of the position. The OldDelivery and
    ''' TotalDelivery Lot captions above cover delivered quantities, so this one belongs to the
    ''' order values that follow: price, sum and allowances.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Bestellmenge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Lot As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Lot
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the quantity definition column. The description uses a short form of the label,
    ''' and this property stores whatever text is given.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Mg. Def.' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_QuantityDefinition As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_QuantityDefinition
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_QuantityDefinition = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the order price column, as opposed to the OldDelivery_Price caption for earlier
    ''' deliveries.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Bestellpreis' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Price As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Price
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the order sum column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Bestellsumme' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Sum As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Sum
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the discount-rate column of the order. It mirrors OldDelivery_AllowancePercent
    ''' but applies to the ordered values.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Rabatt der Bestellung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_AllowancePercent As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_AllowancePercent
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_AllowancePercent = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the discount-amount column of the order.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Rabatt-Summe der Bestellung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_AllowanceSum As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_AllowanceSum
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sales type column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Verkaufs-Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_SalesCharacter As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_SalesCharacter
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_SalesCharacter = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the commission column.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Kommission' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Commission As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Commission
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Commission = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the stock column, the last list-view caption in this region.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warenzugang - Position - Lager' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_InwardGoodsMovement_Position_Stock As String
        Get
            Return Me._lsv_clm_InwardGoodsMovement_Position_Stock
        End Get
        Set(value As String)
            Me._lsv_clm_InwardGoodsMovement_Position_Stock = value
        End Set
    End Property

    ''' <summary>
    ''' A message template rather than a column header, which the msg_ prefix marks. The description
    ''' joins two constants with &amp; vbNewLine &amp;, which an attribute argument allows because
    ''' the whole expression is constant. The grid therefore shows the placeholder hint on a second
    ''' line. #return# stays in the stored text as written, and this property does not turn it into
    ''' a line break.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Warenzugang - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InwardGoodsMovement_Delete As String
        Get
            Return Me._msg_InwardGoodsMovement_Delete
        End Get
        Set(value As String)
            ' Stores the template unchanged, placeholders included.
            Me._msg_InwardGoodsMovement_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Template with three markers: #return#, #Zeit# and #Benutzer#. The setter does not check that
    ''' they are present. A translation must keep them spelled exactly as the description lists
    ''' them, with the # on both sides, or the stored text will not contain the expected markers.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Warenzugang - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InwardGoodsMovement_Killed As String
        Get
            Return Me._msg_InwardGoodsMovement_Killed
        End Get
        Set(value As String)
            ' Any marker left out or misspelled in the assigned text simply stays missing, because
            ' no check or correction happens on assignment.
            Me._msg_InwardGoodsMovement_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message template for marking all selected articles as delivered. Its only marker is
    ''' #return#.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Warenzugang - Alle markierten Artikel als geliefert deklarieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InwardGoodsMovement_MultiMovement As String
        Get
            Return Me._msg_InwardGoodsMovement_MultiMovement
        End Get
        Set(value As String)
            Me._msg_InwardGoodsMovement_MultiMovement = value
        End Set
    End Property

    ''' <summary>
    ''' Message template reporting that an article was deleted. Like the other messages in this
    ''' region it supports only #return#, according to its description.
    ''' </summary>
    <ComponentModel.Category("InwardGoodsMovement")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Warenzugang - Artikel wurde gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_InwardGoodsMovement_ArticleDelete As String
        Get
            Return Me._msg_InwardGoodsMovement_ArticleDelete
        End Get
        Set(value As String)
            Me._msg_InwardGoodsMovement_ArticleDelete = value
        End Set
    End Property

#End Region

#Region "Main_Distributor_ProvisionInfo"

    ''' <summary>
    ''' The first entry of the provision info region. It is typed TextType, not String, so an
    ''' assignment or override must supply a TextType object. With
    ''' DesignerSerializationVisibility.Content, a designer serializer writes the members of that
    ''' object instead of assigning a new instance to the property.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant - Provisions-Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Distributor_ProvisionInfo As TextType
        Get
            Return Me._btn_Main_Distributor_ProvisionInfo
        End Get
        Set(value As TextType)
            ' Stores the given TextType value as it is. No Nothing check is made here.
            Me._btn_Main_Distributor_ProvisionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label of the provision info view. The labels are declared as Text, while the button
    ''' above uses TextType, so label and button captions come from different types.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_Headline As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_Distributor_ProvisionInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the provision type scale. Like the other labels it is a Text whose contents are
    ''' serialized through the Content setting.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Rabatt-Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_ProvisionTypeScale As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_ProvisionTypeScale
        End Get
        Set(value As Text)
            Me._lbl_Main_Distributor_ProvisionInfo_ProvisionTypeScale = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the agency rate. Agency and agent each have a rate label and a calculation-basis
    ''' label, which gives two parallel pairs: AgencyProvision with AgencyCalculationType, and
    ''' AgentProvision with AgentCalculationType.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Agentur-Rabattsatz' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_AgencyProvision As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_AgencyProvision
        End Get
        Set(value As Text)
            Me._lbl_Main_Distributor_ProvisionInfo_AgencyProvision = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the calculation basis of the agency rate. It is the second half of the agency
    ''' pair.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Agentur Berechnungs-Grundlage' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_AgencyCalculationType As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_AgencyCalculationType
        End Get
        Set(value As Text)
            Me._lbl_Main_Distributor_ProvisionInfo_AgencyCalculationType = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the agent rate. It is the agent counterpart of AgencyProvision.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Vertreter-Rabattsatz' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_AgentProvision As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_AgentProvision
        End Get
        Set(value As Text)
            Me._lbl_Main_Distributor_ProvisionInfo_AgentProvision = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the calculation basis of the agent rate. It closes the agent pair and is the last
    ''' entry in this part of the class.
    ''' </summary>
    <ComponentModel.Category("Main_Distributor_ProvisionInfo")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Provisions-Info - Vertreter Berechnungs-Grundlage' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_ProvisionInfo_AgentCalculationType As Text
        Get
            Return Me._lbl_Main_Distributor_ProvisionInfo_AgentCalculationType
        End Get
        Set(value As Text)
            ' Stores the given Text as it is, like every setter here, so an empty or unset label
            ' is not replaced with a default.
            Me._lbl_Main_Distributor_ProvisionInfo_AgentCalculationType = value
        End Set
    End Property

#End Region

End Class
