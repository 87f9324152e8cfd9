' Holds, as part of LanguageOptions, the editable captions for the special-condition tab of the
' customer dialog. These cover the text-field labels for quantity scales 8 to 10 with their net
' and gross prices, the two radio-button labels for the kind of condition, and the list-view
' column headers. Every property is a plain pass-through to a field of the same name with a
' leading underscore, with no validation, conversion or side effect, so a read returns exactly
' what the last write stored. The shared attributes let a PropertyGrid group and explain the
' entries and tell a designer serializer how to persist them. No call order is required, and none
' of these properties carries an Implements clause, so none of them is itself a member of
' iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Kapitel 43: Kunden (Registerkarte Sonderkondition)"
#Region "Hauptdialog: Registerkarte - Sonderkondition"

#Region "textfeld bezeichnung"
    ''' <summary>
    ''' The three attributes repeat on every property here. Category puts the entry into the
    ''' PropertyGrid group named by the string, so changing that string on one property moves only
    ''' that property to another group. Description supplies the help text shown under the grid.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the value instead of assigning the value as a whole. Overridable lets a derived
    ''' language class replace the getter or setter for a single caption.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 8. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Scale8() As Text
        Get
            ' Nothing is computed or created on demand, so if the field holds Nothing, callers
            ' receive Nothing and must cope with it.
            Return _txt_Main_Customer_SpecialCondition_Scale8
        End Get
        Set(value As Text)
            ' The value is stored as given, without a Nothing check or a change event. A control
            ' that already shows the old caption is therefore not updated by this assignment.
            _txt_Main_Customer_SpecialCondition_Scale8 = value
        End Set
    End Property

    ''' <summary>
    ''' Middle member of the scale-8 triple. It labels the net price field that belongs to the
    ''' quantity captioned by txt_Main_Customer_SpecialCondition_Scale8. The three properties are
    ''' independent, so a translation has to fill each one.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 8. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Net8() As Text
        Get
            ' Returns the stored caption unchanged, so its content is whatever was last written.
            Return _txt_Main_Customer_SpecialCondition_Net8
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Net8 = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the scale-8 triple with the gross price caption. No code here derives it from the net
    ''' caption, so both must be kept consistent by whoever sets them.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 8. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Gross8() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Gross8
        End Get
        Set(value As Text)
            ' This is a plain overwrite, the same as the net setter above. Neither setter looks at
            ' the other field.
            _txt_Main_Customer_SpecialCondition_Gross8 = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the scale-9 triple, which follows the same quantity, net and gross layout as scale 8.
    ''' Each further scale needs its own three properties and fields, because nothing here is
    ''' indexed by scale number.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 9. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Scale9() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Scale9
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Scale9 = value
        End Set
    End Property

    ''' <summary>
    ''' Net price caption for scale 9, the partner of the Scale9 quantity caption above.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 9. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Net9() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Net9
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Net9 = value
        End Set
    End Property

    ''' <summary>
    ''' Gross price caption for scale 9. Together with the two properties above it completes that
    ''' triple.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 9. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Gross9() As Text
        Get
            ' The getter has no fallback to the scale-8 caption or any other caption. An unset
            ' value stays unset.
            Return _txt_Main_Customer_SpecialCondition_Gross9
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Gross9 = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the scale-10 triple, the last text-field triple in this region. Code that walks the
    ''' scales by name must stop at 10 here.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 10. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Scale10() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Scale10
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Scale10 = value
        End Set
    End Property

    ''' <summary>
    ''' Net price caption for scale 10.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 10. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Net10() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Net10
        End Get
        Set(value As Text)
            _txt_Main_Customer_SpecialCondition_Net10 = value
        End Set
    End Property

    ''' <summary>
    ''' Gross price caption for scale 10. The ten in the name is only part of the identifier;
    ''' nothing in the code checks or uses it as a number.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 10. Mengenstaffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Gross10() As Text
        Get
            Return _txt_Main_Customer_SpecialCondition_Gross10
        End Get
        Set(value As Text)
            ' A plain store, like every setter in this file. Reading the property right after
            ' assigning it returns the same value.
            _txt_Main_Customer_SpecialCondition_Gross10 = value
        End Set
    End Property
#End Region

#Region "radiobutton bezeichnung"
    ''' <summary>
    ''' Radio-button captions share the Text type with the text-field captions above, unlike the
    ''' list-view headers below, which are String. This one labels the special-price choice, and its
    ''' partner is the allowance caption that follows. The two are stored separately, so setting one
    ''' leaves the other untouched.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunde - Sonderkondition - Art der Sonder-Kondition - Sonderpreis' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Customer_SpecialCondition_ConditionType_Price() As Text
        Get
            Return _rad_Main_Customer_SpecialCondition_ConditionType_Price
        End Get
        Set(value As Text)
            _rad_Main_Customer_SpecialCondition_ConditionType_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the special-allowance choice of the condition type. Only the caption lives here;
    ''' which option is selected is not kept in this class.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunde - Sonderkondition - Art der Sonder-Kondition - Sonderrabatt' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Customer_SpecialCondition_ConditionType_Allowance() As Text
        Get
            Return _rad_Main_Customer_SpecialCondition_ConditionType_Allowance
        End Get
        Set(value As Text)
            ' Assigning here does not touch the price caption, so the two radio labels can drift
            ' apart if only one is changed.
            _rad_Main_Customer_SpecialCondition_ConditionType_Allowance = value
        End Set
    End Property
#End Region

#Region "lsv-view bezeichnungen"
    ''' <summary>
    ''' From here on the captions are plain String values used as list-view column headers. The
    ''' Content serialization attribute is still applied to them, exactly as on the Text properties.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Matchcode' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleMatchcode() As String
        Get
            ' The header text comes straight from the field. An empty string passes through as it
            ' is, and no default heading is substituted.
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleMatchcode
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' First of five article-description columns, numbered 1 to 5 as separate properties. Callers
    ''' that fill headers in a loop have to name each of the five explicitly.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelbezeichnung 1' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleDescription1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second article-description column header, independent of the first.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelbezeichnung 2' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleDescription2() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription2
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third article-description column header.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelbezeichnung 3' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleDescription3() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth article-description column header.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelbezeichnung 4' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleDescription4() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Fifth and last article-description column header in this run.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelbezeichnung 5' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleDescription5() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article-number column. It is distinct from the distributor's article number
    ''' that follows.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelnummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleNumber() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article number as the distributor knows it, kept apart from the internal
    ''' article number above.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikelnummer des Lieferanten' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_DistributorArticleNumber() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_DistributorArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the article-code column, the last article-side identifier before the
    ''' customer-side columns begin.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikel-Artikel-Code' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ArticleCode() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' The customer-side columns mirror the article-side ones: five description columns, then a
    ''' number and a code. Each is a separate property, so a renamed pair must be edited on both
    ''' sides.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 1 des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second customer description column header.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 2 des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription2() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription2
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third customer description column header.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 3 des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription3() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth customer description column header.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 4 des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription4() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Fifth customer description column header, the counterpart of ArticleDescription5.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelbezeichnung 5 des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription5() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the customer's own article number, the mirror of ArticleNumber.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelnummer des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleNumber() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the customer's article code, the mirror of ArticleCode.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Artikelcode des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_CustomerArticleCode() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_CustomerArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the column that shows the information text of a special condition.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Information der Sonderkondition' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ConditionInfo() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ConditionInfo
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ConditionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the kind of condition. It is a String, while the two radio captions for
    ''' the same choice are Text, so the column and the radio labels are set through different
    ''' properties.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Art der Sonderkondition' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_ConditionType() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_ConditionType
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_ConditionType = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the column that shows the distributor of the article.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Lieferant des Artikels' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Distributor() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Distributor
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Price columns start here, with net, gross and gross-input columns for the price without a
    ''' scale. Then come quantity, net, gross and gross-input columns for each scale stage.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis ohne Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Net
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Net = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the gross price without a scale, next to the net column above.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis ohne Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Gross
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Gross = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the column that shows the gross input without a scale. It closes the unscaled
    ''' group of three.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe ohne Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput() As String
        Get
            ' Returns the stored header unchanged, just as the other getters do.
            Return _lsv_clm_Main_Customer_SpecialCondition_GrossInput
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_GrossInput = value
        End Set
    End Property

    ''' <summary>
    ''' Opens stage 1 of the list-view scale columns, which has four headers, against the three
    ''' captions per scale in the text-field region. Its Description text is identical to that of
    ''' Scale2 below, so only the property name tells the two apart in the grid.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Scale1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Scale1 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the net price column of scale stage 1.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 1. Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Net1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Net1 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the gross price column of scale stage 1.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 1. Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Gross1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Gross1 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the gross-input column of scale stage 1, which completes its group of four.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Bruttoeingabe der 1. Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_GrossInput1() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_GrossInput1
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_GrossInput1 = value
        End Set
    End Property

    ''' <summary>
    ''' Quantity column header for scale stage 2. It carries the same Description string as Scale1,
    ''' so the PropertyGrid help pane shows the same text for both.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Staffel gültig ab' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Scale2() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Scale2
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Scale2 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the net price column of scale stage 2.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Netto-Preis der 2. Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Net2() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Net2
        End Get
        Set(value As String)
            _lsv_clm_Main_Customer_SpecialCondition_Net2 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the gross price column of scale stage 2, the last property in this file. Like
    ''' every other property, it stores and returns the value without checks.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Sonderkondition - Brutto-Preis der 2. Staffel' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_SpecialCondition_Gross2() As String
        Get
            Return _lsv_clm_Main_Customer_SpecialCondition_Gross2
        End Get
        Set(value As String)
            ' As with every other setter here, this only overwrites the field. Any list view that
            ' already shows the old header has to be refreshed by the caller.
            _lsv_clm_Main_Customer_SpecialCondition_Gross2 = value
        End Set
    End Property
#End Region

#End Region

#End Region

End Class
