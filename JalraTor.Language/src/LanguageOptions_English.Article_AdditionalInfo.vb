' Supplies the English captions for the article additional-information screen: thirty-one label
' captions with the lbl_ prefix and thirteen text-field captions with the txt_ prefix, each held
' as a Text value. Every property passes straight through to its underscore-prefixed backing
' field, so whatever the setter receives is what the getter later returns, with no validation or
' change notification in between. The System.ComponentModel attributes serve design-time editing.
' Category puts all forty-four entries under one heading in a property grid, Description supplies
' the help text shown there, and DesignerSerializationVisibility.Content has a designer serializer
' write out each Text object's members. Because every member overrides a LanguageOptions property,
' code holding a base-class reference reaches these fields through virtual dispatch.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' The Category string is the same on every property here, and a property grid groups members
    ''' by exact string match. Changing it on this property alone would move this caption under a
    ''' heading of its own.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_Category As Text
        Get
            ' Returns the stored field as is. With Content serialization a designer reads the Text
            ' through this getter and persists its members, so the getter has to hand back the
            ' stored value, not build a new one.
            Return _lbl_Article_AdditionalInfo_Category
        End Get
        Set(value As Text)
            ' A plain assignment with no check. Whatever is passed, Nothing included, is kept and
            ' returned unchanged by the next read.
            _lbl_Article_AdditionalInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' This property pairs by name with txt_Article_AdditionalInfo_ArticleSince further down. The
    ''' lbl_ member holds the label caption and the txt_ member the text-field caption, and the two
    ''' are stored apart, so editing one leaves the other untouched.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikel seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_ArticleSince As Text
        Get
            Return _lbl_Article_AdditionalInfo_ArticleSince
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_ArticleSince = value
        End Set
    End Property

    ''' <summary>
    ''' Description strings are German text shown in the property grid's help pane for whoever edits
    ''' this English set. They do nothing at run time, so rewording one changes only that hint.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - MwSt-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SalesTax As Text
        Get
            Return _lbl_Article_AdditionalInfo_SalesTax
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' QuantityUnit follows the same pattern as the rest. One backing field per property, no shared
    ''' storage, so setting this caption cannot affect any other entry.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Mengeneinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_QuantityUnit As Text
        Get
            Return _lbl_Article_AdditionalInfo_QuantityUnit
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_QuantityUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The net surcharge caption and the gross one below are independent fields. Nothing here
    ''' derives one from the other, so each has to be entered on its own.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_DeliverySurchargeNet As Text
        Get
            Return _lbl_Article_AdditionalInfo_DeliverySurchargeNet
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_DeliverySurchargeNet = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Brutto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_DeliverySurchargeGross As Text
        Get
            Return _lbl_Article_AdditionalInfo_DeliverySurchargeGross
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_DeliverySurchargeGross = value
        End Set
    End Property

    ''' <summary>
    ''' DeliveryService has a label caption but no txt_ counterpart in this file. Of the 31 lbl_
    ''' members, 10 share a name suffix with a txt_ member, one (FAAccount) stands for three txt_
    ''' fields, and the remaining 20, this one among them, are labels only.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Versand-Art (Paket- oder Speditionsware)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_DeliveryService As Text
        Get
            Return _lbl_Article_AdditionalInfo_DeliveryService
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_DeliveryService = value
        End Set
    End Property

    ''' <summary>
    ''' Discountable, TeeCapable and SurchargeCapable form a run of three label-only captions. Each
    ''' keeps its own field, so leaving one unset does not fall back to another.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Skontofähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_Discountable As Text
        Get
            Return _lbl_Article_AdditionalInfo_Discountable
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_Discountable = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Abschlagfähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_TeeCapable As Text
        Get
            Return _lbl_Article_AdditionalInfo_TeeCapable
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_TeeCapable = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Zuschlagfähig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SurchargeCapable As Text
        Get
            Return _lbl_Article_AdditionalInfo_SurchargeCapable
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SurchargeCapable = value
        End Set
    End Property

    ''' <summary>
    ''' Favorite is another label-only caption. Its getter and setter have the same shape as every
    ''' other member, so this class adds no special handling for it.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Favorit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_Favorite As Text
        Get
            Return _lbl_Article_AdditionalInfo_Favorite
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_Favorite = value
        End Set
    End Property

    ''' <summary>
    ''' The Description here is the longest in the file. Its length only changes how much help text
    ''' the property grid shows, not what is stored.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - QS Qualitätsüberprüfung bei Warenzugang erforderlich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_QSInwardGoodsMovement As Text
        Get
            Return _lbl_Article_AdditionalInfo_QSInwardGoodsMovement
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_QSInwardGoodsMovement = value
        End Set
    End Property

    ''' <summary>
    ''' There is only one label caption for the finance accounts. The text-field captions split into
    ''' three members, FAAccountInland, FAAccountEurope and FAAccountOverseas, each with its own
    ''' backing field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - FiBu-Konten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_FAAccount As Text
        Get
            Return _lbl_Article_AdditionalInfo_FAAccount
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_FAAccount = value
        End Set
    End Property

    ''' <summary>
    ''' The member is named ShopActive. The caption actually shown is whatever Text is assigned
    ''' here, independent of that name or of the Description.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Shop-Verwendung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_ShopActive As Text
        Get
            Return _lbl_Article_AdditionalInfo_ShopActive
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_ShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' CostCentre appears twice in this class, here as a label and again as
    ''' txt_Article_AdditionalInfo_CostCentre. The two hold separate values.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Kostenstelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_CostCentre As Text
        Get
            Return _lbl_Article_AdditionalInfo_CostCentre
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_CostCentre = value
        End Set
    End Property

    ''' <summary>
    ''' The customs tariff number label pairs with txt_Article_AdditionalInfo_CustomsTariffNumber.
    ''' Keeping the name suffix identical is what ties the two together when they are read side by
    ''' side.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Zolltarifnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_CustomsTariffNumber As Text
        Get
            Return _lbl_Article_AdditionalInfo_CustomsTariffNumber
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_CustomsTariffNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Producer and ProducerState both exist as lbl_ and txt_ members, which makes four independent
    ''' fields for these two items.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Hersteller (Marke)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_Producer As Text
        Get
            Return _lbl_Article_AdditionalInfo_Producer
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_Producer = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Land der Herstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_ProducerState As Text
        Get
            Return _lbl_Article_AdditionalInfo_ProducerState
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_ProducerState = value
        End Set
    End Property

    ''' <summary>
    ''' SurchargePercent holds only a caption. No percentage is computed or checked here; any number
    ''' belongs in the Text value itself.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Teuerung-Zuschlag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SurchargePercent As Text
        Get
            Return _lbl_Article_AdditionalInfo_SurchargePercent
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SurchargePercent = value
        End Set
    End Property

    ''' <summary>
    ''' The member name ArticleVariante is used exactly as declared. Overrides ties it to the same
    ''' spelling in LanguageOptions, so correcting it in one place only would break compilation.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikel-Variante' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_ArticleVariante As Text
        Get
            Return _lbl_Article_AdditionalInfo_ArticleVariante
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_ArticleVariante = value
        End Set
    End Property

    ''' <summary>
    ''' SetArticle and SetOwnArticleAsNormalPosition below are two captions with separate storage.
    ''' Setting the first does not fill in the second.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SetArticle As Text
        Get
            Return _lbl_Article_AdditionalInfo_SetArticle
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SetArticle = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Eigenständig - als Normal-Position' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SetOwnArticleAsNormalPosition As Text
        Get
            Return _lbl_Article_AdditionalInfo_SetOwnArticleAsNormalPosition
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SetOwnArticleAsNormalPosition = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of four serial-number captions: Management, Automatic, Input and Show.
    ''' Each is a separate override with its own field, so all four need values for the group to be
    ''' complete.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SerialNumberManagement As Text
        Get
            Return _lbl_Article_AdditionalInfo_SerialNumberManagement
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SerialNumberManagement = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Automatik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SerialNumberAutomatic As Text
        Get
            Return _lbl_Article_AdditionalInfo_SerialNumberAutomatic
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SerialNumberAutomatic = value
        End Set
    End Property

    ''' <summary>
    ''' SerialNumberInput follows SerialNumberAutomatic in declaration order, which a property grid
    ''' shows only when it is not sorting alphabetically. Storage does not depend on that order.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SerialNumberInput As Text
        Get
            Return _lbl_Article_AdditionalInfo_SerialNumberInput
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SerialNumberInput = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Seriennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_SerialNumberShow As Text
        Get
            Return _lbl_Article_AdditionalInfo_SerialNumberShow
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_SerialNumberShow = value
        End Set
    End Property

    ''' <summary>
    ''' LicenceAddition and LicenceAdditionInfo are a caption and its info text. They are stored
    ''' separately, so a change to one is not mirrored in the other.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Lizenzgebühr des Artikels per Mg.E.' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_LicenceAddition As Text
        Get
            Return _lbl_Article_AdditionalInfo_LicenceAddition
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_LicenceAddition = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Lizenzgebühr des Artikels per Mg.E. - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_LicenceAdditionInfo As Text
        Get
            Return _lbl_Article_AdditionalInfo_LicenceAdditionInfo
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_LicenceAdditionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' AdditionInfo carries an info caption of its own. It shares no field with SurchargePercent,
    ''' even though both relate to the surcharge.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Teuerungszuschlag des Artikels - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_AdditionInfo As Text
        Get
            Return _lbl_Article_AdditionalInfo_AdditionInfo
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_AdditionInfo = value
        End Set
    End Property

    ''' <summary>
    ''' DocumentPositionLabel and the DocumentPositionLabelInfo member after it are the last two
    ''' label captions before the txt_ block. They repeat the caption-plus-info split used for the
    ''' licence entries.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Produktetikett drucken' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_DocumentPositionLabel As Text
        Get
            Return _lbl_Article_AdditionalInfo_DocumentPositionLabel
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_DocumentPositionLabel = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Produktetikett drucken - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_AdditionalInfo_DocumentPositionLabelInfo As Text
        Get
            Return _lbl_Article_AdditionalInfo_DocumentPositionLabelInfo
        End Get
        Set(value As Text)
            _lbl_Article_AdditionalInfo_DocumentPositionLabelInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the thirteen txt_ members, which hold captions for text fields rather
    ''' than labels. They keep the same Category, so a property grid lists them together with the
    ''' lbl_ entries.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_Category As Text
        Get
            ' As with the label captions, this returns the field directly. Any change a caller
            ' makes through a Text obtained here goes into what this class holds.
            Return _txt_Article_AdditionalInfo_Category
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_Category = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Artikel seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_ArticleSince As Text
        Get
            Return _txt_Article_AdditionalInfo_ArticleSince
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_ArticleSince = value
        End Set
    End Property

    ''' <summary>
    ''' SalesTax as a text-field caption stays separate from lbl_Article_AdditionalInfo_SalesTax. A
    ''' grid shows both entries because they carry different names.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - MwSt-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_SalesTax As Text
        Get
            Return _txt_Article_AdditionalInfo_SalesTax
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_SalesTax = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Mengeneinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_QuantityUnit As Text
        Get
            Return _txt_Article_AdditionalInfo_QuantityUnit
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_QuantityUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The net and gross text-field captions mirror the two surcharge labels one to one, giving
    ''' four fields for the delivery surcharge in total.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_DeliverySurchargeNet As Text
        Get
            Return _txt_Article_AdditionalInfo_DeliverySurchargeNet
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_DeliverySurchargeNet = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Brutto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_DeliverySurchargeGross As Text
        Get
            Return _txt_Article_AdditionalInfo_DeliverySurchargeGross
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_DeliverySurchargeGross = value
        End Set
    End Property

    ''' <summary>
    ''' FAAccountInland, FAAccountEurope and FAAccountOverseas are the three text-field captions
    ''' that all sit under the single lbl_Article_AdditionalInfo_FAAccount label.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Inland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_FAAccountInland As Text
        Get
            Return _txt_Article_AdditionalInfo_FAAccountInland
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_FAAccountInland = value
        End Set
    End Property

    ''' <summary>
    ''' Each property's Description is bound to its own attribute. The text shown for this entry
    ''' comes only from the attribute directly above it.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Inland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_FAAccountEurope As Text
        Get
            Return _txt_Article_AdditionalInfo_FAAccountEurope
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_FAAccountEurope = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Europäisches Ausland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_FAAccountOverseas As Text
        Get
            Return _txt_Article_AdditionalInfo_FAAccountOverseas
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_FAAccountOverseas = value
        End Set
    End Property

    ''' <summary>
    ''' The CostCentre text-field caption is stored apart from its label, so each can be translated
    ''' differently.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Kostenstelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_CostCentre As Text
        Get
            Return _txt_Article_AdditionalInfo_CostCentre
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_CostCentre = value
        End Set
    End Property

    ''' <summary>
    ''' The customs tariff text-field caption completes the pair started by
    ''' lbl_Article_AdditionalInfo_CustomsTariffNumber.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Zolltarifnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_CustomsTariffNumber As Text
        Get
            Return _txt_Article_AdditionalInfo_CustomsTariffNumber
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_CustomsTariffNumber = value
        End Set
    End Property

    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Hersteller (Marke)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_Producer As Text
        Get
            Return _txt_Article_AdditionalInfo_Producer
        End Get
        Set(value As Text)
            _txt_Article_AdditionalInfo_Producer = value
        End Set
    End Property

    ''' <summary>
    ''' ProducerState is the last member of the class. Adding a new caption means declaring a
    ''' matching override in LanguageOptions first, since every member here uses Overrides.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Land der Herstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_AdditionalInfo_ProducerState As Text
        Get
            Return _txt_Article_AdditionalInfo_ProducerState
        End Get
        Set(value As Text)
            ' The setter stores the reference it receives, so a caller that keeps its own Text and
            ' later changes it would also change what this property returns.
            _txt_Article_AdditionalInfo_ProducerState = value
        End Set
    End Property

End Class
