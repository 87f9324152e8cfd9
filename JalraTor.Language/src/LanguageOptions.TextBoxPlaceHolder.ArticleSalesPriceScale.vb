Imports Microsoft.VisualBasic

Imports System
Imports System.Xml 'für das einlesen von Sprachinformation aus XML Dateien
Imports System.Xml.Schema 'für das einlesen von Sprachinformation aus XML Dateien
Imports System.ComponentModel
Imports Microsoft.Win32

Partial Public Class LanguageOptions

    Implements iLanguage_KanBan

#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 3 Preis und 3 Bruttopreis "
    ''' <summary>
    ''' The designer serializes the contents of the Text object held here instead of assigning a new
    ''' object, so a form's generated code sets members on the existing instance. This auto-property
    ''' stays Nothing until something assigns it. Category puts it in the TextBoxPlaceHolder group
    ''' of the property grid, and Description is shown in the grid's help pane.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 3 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_3 As Text

    ''' <summary>
    ''' The price and the gross price are separate Text objects. Changing one caption leaves the
    ''' other as it was.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 3 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_3 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 4 ab und Preis und 4 Bruttopreis "
    ''' <summary>
    ''' From tier 4 on, each tier has three captions in the order from, price, gross price. Tier 3
    ''' above has only price and gross price.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 4 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_4 As Text

    ''' <summary>
    ''' The tier 4 price caption is its own Text object, so setting the tier 4 from caption above
    ''' leaves this one as it was.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 4 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_4 As Text

    ''' <summary>
    ''' Since the designer writes members into the object already held here, this property needs an
    ''' instance before that generated code runs; Nothing gives it no object to write into.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 4 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_4 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 5 ab und Preis und 5 Bruttopreis "
    ''' <summary>
    ''' Tier 5 repeats the tier 4 pattern exactly: from, price and gross price, each with the same
    ''' Category and serialization attributes.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 5 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_5 As Text

    ''' <summary>
    ''' As an Overridable auto-property it gets a compiler-generated backing field; an override in a
    ''' derived class supplies its own storage instead of that field.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 5 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_5 As Text

    ''' <summary>
    ''' Only the quoted label in Description and the trailing tier number change from tier to tier;
    ''' the Category string stays identical so all tiers share one grid group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 5 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_5 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 6 ab und Preis und 6 Bruttopreis "
    ''' <summary>
    ''' Each tier uses the names ScaleFrom_n, ScalePrice_n and ScaleGrossPrice_n, and every tier's
    ''' Description label carries the same number n as its property name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 6 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_6 As Text

    ''' <summary>
    ''' The three captions of a tier are unrelated objects, so nothing in this class keeps the tier
    ''' 6 price text consistent with its from or gross price text.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 6 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_6 As Text

    ''' <summary>
    ''' The tier 6 gross price sits next to its price so that the two fields of the tier can be
    ''' captioned differently.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 6 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_6 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 7 ab und Preis und 7 Bruttopreis "
    ''' <summary>
    ''' When the grid sorts alphabetically within the TextBoxPlaceHolder group, names compare as
    ''' text, so ScaleFrom_10 is listed before ScaleFrom_4 because the character 1 sorts before 4.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 7 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_7 As Text

    ''' <summary>
    ''' The tier 7 price caption, like the others, is a plain get-and-set auto-property with no
    ''' validation and no change event.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 7 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_7 As Text

    ''' <summary>
    ''' Because the tiers are separate properties rather than an array, code that turns a tier
    ''' number into a caption has to pick ScaleGrossPrice_7 by name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 7 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_7 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 8 ab und Preis und 8 Bruttopreis "
    ''' <summary>
    ''' Tier 8 begins its triple with the from caption, and its Description label 'Staffel 8 ab'
    ''' carries the same tier number as the property name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 8 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_8 As Text

    ''' <summary>
    ''' Overriding the tier 8 price in a derived class replaces both accessors together, because a
    ''' read-write property is overridden as a whole.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 8 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_8 As Text

    ''' <summary>
    ''' The price and gross price fields of tier 8 share a Text object only if a caller assigns the
    ''' same instance to both, and then changing one changes both.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 8 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_8 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 9 ab und Preis und 9 Bruttopreis "
    ''' <summary>
    ''' The tier 9 from caption follows the same three-attribute pattern as tiers 4 to 8.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 9 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_9 As Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content affects only design-time code generation, not how
    ''' the tier 9 price behaves when read or set at run time.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 9 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_9 As Text

    ''' <summary>
    ''' The tier 9 gross price is the last of the tier 9 triple before the final tier 10 group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 9 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_9 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel Standard V.K.-Preis-Staffel 10 ab und Preis und 10 Bruttopreis "
    ''' <summary>
    ''' Tier 10 is the highest tier with captions here. A further tier needs all three properties
    ''' with the same three attributes so it is grouped and serialized like the others.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 10 ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_10 As Text

    ''' <summary>
    ''' Counting tier 3 with two captions and tiers 4 to 10 with three each gives 2 + 7 × 3 = 23
    ''' Text properties for the sales price scale.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 10 Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_10 As Text

    ''' <summary>
    ''' The tier 10 gross price closes the sales price scale captions, and the gross profit captions
    ''' follow in the same category.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Standard V.K.-Preis-Staffel - Staffel 10 Bruttopreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_10 As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Artikel - Rohertrag (HV) und Billing "
    ''' <summary>
    ''' The Category string has to match exactly for the property to join the existing group in the
    ''' property grid. A different spelling opens a separate group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Rohertrag (HV)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_GrossProfit_CommercialAgency As Text

    ''' <summary>
    ''' This is the Billing counterpart of the commercial agency gross profit caption and the last
    ''' Text-typed property in this file before the String-typed help and tooltip texts.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Artikel - Rohertrag (FKT)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_TextBoxPlaceHolder_Article_GrossProfit_Billing As Text
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Belegnummer, Datum, Buchungsnummer, Vertreter 1, Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' Unlike the Text captions above, these String properties carry no
    ''' DesignerSerializationVisibility attribute. The designer therefore uses the default Visible
    ''' setting and writes each value as a single string assignment.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Art' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentType_1Normal As String
        Get
            ' The getter returns the stored value unchanged, with no fallback text when nothing
            ' has been set.
            Return Text_TextBoxPlaceHolder_DocumentType_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' The setter stores any value as given, including Nothing and empty strings, with no
            ' trimming or checks. Code that displays these texts has to cope with both.
            Text_TextBoxPlaceHolder_DocumentType_1Normal_Private = Value
        End Set

    End Property

    ''' <summary>
    ''' The tooltip text is stored apart from the help text of the same field, so each can be set
    ''' per language without touching the other.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Art' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentType_3ToolTipNormal As String
        Get
            ' Reads the backing field directly on each call, so a value set through the setter is
            ' visible at once with no caching step in between.
            Return Text_TextBoxPlaceHolder_DocumentType_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' No comparison or event happens here, so assigning the current text again is harmless
            ' and nothing else is notified of a change.
            Text_TextBoxPlaceHolder_DocumentType_3ToolTipNormal_Private = Value
        End Set

    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Belegnummer, Datum, Buchungsnummer, Vertreter 1, Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' Date, number, free number, process number, agents and association follow the same pattern.
    ''' Each has a help text ending in 1Normal and a tooltip ending in 3ToolTipNormal.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Datum' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentDate_1Normal As String
        Get
            ' Strings are immutable, so handing out the stored reference lets a caller read the
            ' date help text but not alter it in place.
            Return Text_TextBoxPlaceHolder_DocumentDate_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' A new value replaces the old one completely; to restore an earlier help text, a
            ' caller has to assign it again.
            Text_TextBoxPlaceHolder_DocumentDate_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The date field's tooltip is stored in its own backing field, apart from the date help text
    ''' directly above.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Datum' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentDate_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip reference unchanged, with the same Nothing and
            ' empty-string cases as the help text getters.
            Return Text_TextBoxPlaceHolder_DocumentDate_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Assigning an empty string and assigning Nothing are stored as two different values
            ' here, although a String.IsNullOrEmpty check treats them alike.
            Text_TextBoxPlaceHolder_DocumentDate_3ToolTipNormal_Private = Value
        End Set

    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Belegnummer, Datum, Buchungsnummer, Vertreter 1, Vertreter 2, Verband und Notiz "


    ''' <summary>
    ''' Because the property is Overridable, a derived class can replace the getter or setter. An
    ''' override that bypasses the backing field also changes what the designer reads and writes.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentNumber_1Normal As String
        Get
            ' Returns the document number help text as last stored, independent of the free
            ' document number and process number texts further down.
            Return Text_TextBoxPlaceHolder_DocumentNumber_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Overwrites the document number help text only; the tooltip of the same field keeps
            ' its value.
            Text_TextBoxPlaceHolder_DocumentNumber_1Normal_Private = Value
        End Set

    End Property

    ''' <summary>
    ''' The document number tooltip is the 3ToolTipNormal half of that field's pair of texts.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentNumber_3ToolTipNormal As String
        Get
            ' The getter adds no fallback to the help text, so an unset tooltip stays unset rather
            ' than borrowing the 1Normal value.
            Return Text_TextBoxPlaceHolder_DocumentNumber_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the document number tooltip as given; no length or content rule is enforced
            ' at this point.
            Text_TextBoxPlaceHolder_DocumentNumber_3ToolTipNormal_Private = Value
        End Set

    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Belegnummer, Datum, Buchungsnummer, Vertreter 1, Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' The free document number has its own pair of texts, separate from those of the regular
    ''' document number.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Freie Beleg-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentNumberFree_1Normal As String
        Get
            ' Returns the free number help text exactly as stored.
            Return Text_TextBoxPlaceHolder_DocumentNumberFree_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Each assignment replaces the previous free number help text; no earlier value is
            ' kept or merged.
            Text_TextBoxPlaceHolder_DocumentNumberFree_1Normal_Private = Value
        End Set

    End Property

    ''' <summary>
    ''' This tooltip partners the free document number help text, following the 1Normal and
    ''' 3ToolTipNormal naming pair.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Freie Beleg-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentNumberFree_3ToolTipNormal As String
        Get
            ' Plain read of the free number tooltip field.
            Return Text_TextBoxPlaceHolder_DocumentNumberFree_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' ByVal copies the string reference, and since strings are immutable, a later change
            ' to the caller's variable does not reach this stored tooltip.
            Text_TextBoxPlaceHolder_DocumentNumberFree_3ToolTipNormal_Private = Value
        End Set

    End Property

#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Belegnummer, Datum, Buchungsnummer, Vertreter 1, Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' The process number is its own field, separate from the document number and the free document
    ''' number. Each of the three has its own help and tooltip text.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Vorgangs-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentProcessNumber_1Normal As String
        Get
            ' Returns the process number help text from its own backing field.
            Return Text_TextBoxPlaceHolder_DocumentProcessNumber_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the process number help text without touching the document number fields.
            Text_TextBoxPlaceHolder_DocumentProcessNumber_1Normal_Private = Value
        End Set

    End Property

    ''' <summary>
    ''' The process number tooltip is declared right after its help text, as in every help and
    ''' tooltip pair here.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Vorgangs-Nummer' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentProcessNumber_3ToolTipNormal As String
        Get
            ' Returns the process number tooltip with no fallback to the help text.
            Return Text_TextBoxPlaceHolder_DocumentProcessNumber_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Replaces the process number tooltip; Nothing is accepted and stored like any other
            ' value.
            Text_TextBoxPlaceHolder_DocumentProcessNumber_3ToolTipNormal_Private = Value
        End Set

    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Vertreter 1, Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' Serialized designer code refers to these properties by name. Renaming one breaks any form
    ''' whose generated code still uses the old name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Vertreter 1' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAgent_1Normal As String
        Get
            ' Returns agent 1's help text straight from its backing field.
            Return Text_TextBoxPlaceHolder_DocumentAgent_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores agent 1's help text; agent 2's texts have separate fields and stay as they
            ' were.
            Text_TextBoxPlaceHolder_DocumentAgent_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Agent 1's tooltip is paired with the help text above under the same field label
    ''' 'Beleg-Vertreter 1'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Vertreter 1' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAgent_3ToolTipNormal As String
        Get
            ' Returns agent 1's tooltip unchanged.
            Return Text_TextBoxPlaceHolder_DocumentAgent_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' The property name and this field name differ only by the _Private suffix, a pattern
            ' every String property here follows.
            Text_TextBoxPlaceHolder_DocumentAgent_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Vertreter 2, Verband und Notiz "
    ''' <summary>
    ''' Agent 2 keeps its own pair of texts apart from agent 1, so the two fields can show different
    ''' captions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Vertreter 2' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAgent2_1Normal As String
        Get
            ' Returns the help text for agent 2 only; its name differs from agent 1's by the digit
            ' after Agent.
            Return Text_TextBoxPlaceHolder_DocumentAgent2_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores agent 2's help text in a field of its own.
            Text_TextBoxPlaceHolder_DocumentAgent2_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Agent 2's tooltip is labelled 'Beleg-Vertreter 2' in its Description.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Vertreter 2' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAgent2_3ToolTipNormal As String
        Get
            ' Returns agent 2's tooltip from its backing field.
            Return Text_TextBoxPlaceHolder_DocumentAgent2_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Replaces agent 2's tooltip; agent 1's tooltip is unaffected.
            Text_TextBoxPlaceHolder_DocumentAgent2_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Verband und Notiz "
    ''' <summary>
    ''' The association field uses the same 1Normal and 3ToolTipNormal pairing as the agents.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Verband' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAssociation_1Normal As String
        Get
            ' Returns the association help text as stored.
            Return Text_TextBoxPlaceHolder_DocumentAssociation_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the association help text with no checks.
            Text_TextBoxPlaceHolder_DocumentAssociation_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The association tooltip is kept apart from the association help text.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Verband' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentAssociation_3ToolTipNormal As String
        Get
            ' Returns the association tooltip exactly as last set.
            Return Text_TextBoxPlaceHolder_DocumentAssociation_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the association tooltip; like every setter here it accepts any string.
            Text_TextBoxPlaceHolder_DocumentAssociation_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region
#Region "Texteigenschaften für TextBoxPlaceHolder zu Notiz "
    ''' <summary>
    ''' The note field's help text has a Description that shows the label 'Beleg-Merkmal'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Merkmal' ein.")>
    Overridable Property Text_TextBoxPlaceHolder_DocumentNote_1Normal As String
        Get
            ' Returns the note help text from its backing field.
            Return Text_TextBoxPlaceHolder_DocumentNote_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stores the note help text; as with the other String properties, the designer writes
            ' it as one assignment.
            Text_TextBoxPlaceHolder_DocumentNote_1Normal_Private = Value
        End Set
    End Property

#End Region

End Class
