' Holds the display captions for an article's additional-information screen as overridable
' properties of type Text, each backed by its own private field. System.ComponentModel supplies
' the three attributes on every property. Category groups the properties in a property grid, and
' Description gives the help line shown there. DesignerSerializationVisibility.Content makes the
' designer serializer write out the members of each Text object rather than the property as one
' value. Getters and setters only read and assign their own fields, so the properties share no
' state and need no call order.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region " Artikel - Zusatzinformation"

    ''' <summary>
    ''' Every property in this region follows one pattern: Get returns its private field and Set
    ''' assigns Value to it with no check. A null assignment is therefore stored and later returned
    ''' as null, and no event or other member runs when a caption changes.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Automatik' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_SerialNumberAutomatic As Text
        Get
            ' Because the property is Overridable, a derived class may replace this getter, and
            ' callers going through the property then get the override's result instead of this
            ' field.
            Return Me._lbl_Article_AdditionalInfo_SerialNumberAutomatic
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_SerialNumberAutomatic = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption sits beside the SerialNumberAutomatic caption but has its own field, so
    ''' changing one caption leaves the other as it was.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummern bei Produktion erzeugen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_SerialNumberAutomaticByProduction As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_SerialNumberAutomaticByProduction
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_SerialNumberAutomaticByProduction = Value
        End Set
    End Property

    ''' <summary>
    ''' According to the Description texts, this Starteingabe caption goes with
    ''' txt_Article_AdditionalInfo_SerialNumberPrefix and
    ''' txt_Article_AdditionalInfo_SerialNumberValue further down. All three are stored and set
    ''' independently.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_SerialNumberInput As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_SerialNumberInput
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_SerialNumberInput = Value
        End Set
    End Property

    ''' <summary>
    ''' A property grid groups properties by the exact Category text, so a spelling difference here
    ''' would show this property under a separate heading from its neighbours.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Seriennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_SerialNumberShow As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_SerialNumberShow
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_SerialNumberShow = Value
        End Set
    End Property

    ''' <summary>
    ''' The same suffix also exists as txt_Article_AdditionalInfo_LicenceAddition. The two are
    ''' separate fields, so both must be assigned if both captions are to change.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Lizenzgebühr des Artikels per Mg.E.' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_LicenceAddition As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_LicenceAddition
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_LicenceAddition = Value
        End Set
    End Property

    ''' <summary>
    ''' The Info variant is a caption of its own, and nothing in this code derives it from the plain
    ''' LicenceAddition caption above.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Lizenzgebühr des Artikels per Mg.E. - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_LicenceAdditionInfo As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_LicenceAdditionInfo
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_LicenceAdditionInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' This is paired with txt_Article_AdditionalInfo_CustomsOfficeAddition, whose Description has
    ''' the same wording but names a text field instead of a label. Each property keeps its own
    ''' field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Zuschlag Zoll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_CustomsOfficeAddition As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_CustomsOfficeAddition
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_CustomsOfficeAddition = Value
        End Set
    End Property

    ''' <summary>
    ''' The lbl_ set has only an Info caption for the Teuerung entry. The Teuerung text field
    ''' caption is kept separately in txt_Article_AdditionalInfo_AdditionPercent.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Teuerungszuschlag des Artikels - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_AdditionInfo As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_AdditionInfo
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_AdditionInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' With Content visibility, the designer writes code that sets members of the Text object
    ''' returned here instead of assigning a new object to the property. The getter must therefore
    ''' return the very instance whose members are to be persisted.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Produktetikett drucken' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_DocumentPositionLabel As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_DocumentPositionLabel
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_DocumentPositionLabel = Value
        End Set
    End Property

    ''' <summary>
    ''' This Info caption for the product label entry is stored apart from its base caption, so
    ''' either one can be translated without touching the other.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Produktetikett drucken - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_DocumentPositionLabelInfo As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_DocumentPositionLabelInfo
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_DocumentPositionLabelInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption for triggering a booking on production has its own field, separate from the
    ''' Info text that follows.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Buchung bei Produktion auslösen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_AutoBookingBySetProduction As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_AutoBookingBySetProduction
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_AutoBookingBySetProduction = Value
        End Set
    End Property

    ''' <summary>
    ''' The name puts an underscore before Info, unlike LicenceAdditionInfo and
    ''' DocumentPositionLabelInfo. Info property names therefore cannot be built by appending one
    ''' fixed ending to the base name.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Voreinstellung - Buchung bei Produktion auslösen - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_AutoBookingBySetProduction_Info As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_AutoBookingBySetProduction_Info
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_AutoBookingBySetProduction_Info = Value
        End Set
    End Property

    ''' <summary>
    ''' This starts the production label captions: the article label, then serial labels 1 and 2.
    ''' Each has a _Report variant for the label selection, and each _Report suffix also appears as
    ''' a txt_ property.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikeletikett bei Produktion auslösen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleLabel_Production As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleLabel_Production
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleLabel_Production = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the label caption for the article label selection. The txt_ property with the same
    ''' suffix, in the text-field captions below, is a separate field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikeletikett bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleLabel_Production_Report As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleLabel_Production_Report
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleLabel_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' A single Info caption serves the serial labels in this set: no Info property exists for
    ''' ArticleSerial1 or ArticleSerial2, only this ArticleSerialLabel one.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Serienetikett bei Produktion auslösen - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSerialLabel_Production_Info As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleSerialLabel_Production_Info
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleSerialLabel_Production_Info = Value
        End Set
    End Property

    ''' <summary>
    ''' Serial labels 1 and 2 are kept as parallel properties with their own fields. Another serial
    ''' label would need its own field and property written in the same pattern.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Serienetikett 1 bei Produktion auslösen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSerial1Label_Production As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleSerial1Label_Production
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleSerial1Label_Production = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the label-selection caption for serial label 1. Its text-field counterpart is
    ''' txt_Article_AdditionalInfo_ArticleSerial1Label_Production_Report.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Serienetikett 1 bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSerial1Label_Production_Report As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleSerial1Label_Production_Report
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleSerial1Label_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' This mirrors the serial label 1 caption above, with the digit 2 in place of 1, and reads and
    ''' writes only its own field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Serienetikett 2 bei Produktion auslösen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSerial2Label_Production As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleSerial2Label_Production
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleSerial2Label_Production = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the label-selection caption for serial label 2. Its text-field counterpart is
    ''' txt_Article_AdditionalInfo_ArticleSerial2Label_Production_Report, which is assigned
    ''' separately.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Serienetikett 2 bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSerial2Label_Production_Report As Text
        Get
            Return Me._lbl_Article_AdditionalInfo_ArticleSerial2Label_Production_Report
        End Get
        Set
            Me._lbl_Article_AdditionalInfo_ArticleSerial2Label_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' From here the Descriptions name text field captions instead of label captions, but the
    ''' Category stays Article_AdditionalInfo. A property grid therefore shows both sets under one
    ''' heading, in the grid's own order rather than the order of this file.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_Category As Text
        Get
            Return Me._txt_Article_AdditionalInfo_Category
        End Get
        Set
            Me._txt_Article_AdditionalInfo_Category = Value
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this caption has no default applied in this code. Reading it before it
    ''' is assigned returns whatever the backing field already holds.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Artikel seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_ArticleSince As Text
        Get
            Return Me._txt_Article_AdditionalInfo_ArticleSince
        End Get
        Set
            Me._txt_Article_AdditionalInfo_ArticleSince = Value
        End Set
    End Property

    ''' <summary>
    ''' The property only stores a caption; it holds no tax rate or other business value.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - MwSt-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_SalesTax As Text
        Get
            Return Me._txt_Article_AdditionalInfo_SalesTax
        End Get
        Set
            Me._txt_Article_AdditionalInfo_SalesTax = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption for the quantity unit is independent of every other caption here, even where
    ''' the Description texts mention the same unit (Mg.E.).
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Mengeneinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_QuantityUnit As Text
        Get
            Return Me._txt_Article_AdditionalInfo_QuantityUnit
        End Get
        Set
            Me._txt_Article_AdditionalInfo_QuantityUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' The net and gross delivery surcharge captions are two separate properties. Setting the net
    ''' caption does not change the gross one.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_DeliverySurchargeNet As Text
        Get
            Return Me._txt_Article_AdditionalInfo_DeliverySurchargeNet
        End Get
        Set
            Me._txt_Article_AdditionalInfo_DeliverySurchargeNet = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the gross counterpart of the caption above, stored in its own field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Brutto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_DeliverySurchargeGross As Text
        Get
            Return Me._txt_Article_AdditionalInfo_DeliverySurchargeGross
        End Get
        Set
            Me._txt_Article_AdditionalInfo_DeliverySurchargeGross = Value
        End Set
    End Property

    ''' <summary>
    ''' There are three FAAccount properties: Inland, Europe and Overseas. Code and designer
    ''' serialization find each value by property name, not by the Description text shown in a
    ''' property grid.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Inland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_FAAccountInland As Text
        Get
            Return Me._txt_Article_AdditionalInfo_FAAccountInland
        End Get
        Set
            Me._txt_Article_AdditionalInfo_FAAccountInland = Value
        End Set
    End Property

    ''' <summary>
    ''' This property is found by its name, FAAccountEurope, when read or serialized. Its
    ''' Description only affects the help line in a property grid.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Inland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_FAAccountEurope As Text
        Get
            Return Me._txt_Article_AdditionalInfo_FAAccountEurope
        End Get
        Set
            Me._txt_Article_AdditionalInfo_FAAccountEurope = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the third account caption, with its own backing field like the two before it.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - FiBu-Konto (Europäisches Ausland)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_FAAccountOverseas As Text
        Get
            Return Me._txt_Article_AdditionalInfo_FAAccountOverseas
        End Get
        Set
            Me._txt_Article_AdditionalInfo_FAAccountOverseas = Value
        End Set
    End Property

    ''' <summary>
    ''' This cost centre caption has no lbl_ counterpart in this region, so it is the only place to
    ''' set that text here.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Kostenstelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_CostCentre As Text
        Get
            Return Me._txt_Article_AdditionalInfo_CostCentre
        End Get
        Set
            Me._txt_Article_AdditionalInfo_CostCentre = Value
        End Set
    End Property

    ''' <summary>
    ''' The customs tariff number caption is separate from both CustomsOfficeAddition captions.
    ''' Changing those leaves this one unchanged.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Zolltarifnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_CustomsTariffNumber As Text
        Get
            Return Me._txt_Article_AdditionalInfo_CustomsTariffNumber
        End Get
        Set
            Me._txt_Article_AdditionalInfo_CustomsTariffNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Producer and ProducerState are separate captions. Assigning one does not fill in the other.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Hersteller (Marke)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_Producer As Text
        Get
            Return Me._txt_Article_AdditionalInfo_Producer
        End Get
        Set
            Me._txt_Article_AdditionalInfo_Producer = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the country of manufacture, stored in its own field like every other
    ''' caption.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Land der Herstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_ProducerState As Text
        Get
            Return Me._txt_Article_AdditionalInfo_ProducerState
        End Get
        Set
            Me._txt_Article_AdditionalInfo_ProducerState = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption belongs with the Starteingabe label above. It is assigned independently, so the
    ''' label and this text field caption can differ in language if only one is set.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe Prefix' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_SerialNumberPrefix As Text
        Get
            Return Me._txt_Article_AdditionalInfo_SerialNumberPrefix
        End Get
        Set
            Me._txt_Article_AdditionalInfo_SerialNumberPrefix = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption sits next to the prefix caption above, and neither property reads the other.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe Wert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_SerialNumberValue As Text
        Get
            Return Me._txt_Article_AdditionalInfo_SerialNumberValue
        End Get
        Set
            Me._txt_Article_AdditionalInfo_SerialNumberValue = Value
        End Set
    End Property

    ''' <summary>
    ''' This text-field caption shares its suffix with lbl_Article_AdditionalInfo_LicenceAddition
    ''' but has its own field.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Lizenzgebühr per Mg.E.' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_LicenceAddition As Text
        Get
            Return Me._txt_Article_AdditionalInfo_LicenceAddition
        End Get
        Set
            Me._txt_Article_AdditionalInfo_LicenceAddition = Value
        End Set
    End Property

    ''' <summary>
    ''' The Teuerung text field caption is named AdditionPercent, while the related label is
    ''' lbl_Article_AdditionalInfo_AdditionInfo, so the two cannot be matched by a shared suffix.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Teuerung-Zuschlag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_AdditionPercent As Text
        Get
            Return Me._txt_Article_AdditionalInfo_AdditionPercent
        End Get
        Set
            Me._txt_Article_AdditionalInfo_AdditionPercent = Value
        End Set
    End Property

    ''' <summary>
    ''' Same suffix as lbl_Article_AdditionalInfo_CustomsOfficeAddition; the two are assigned and
    ''' read separately.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Zuschlag Zoll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_CustomsOfficeAddition As Text
        Get
            Return Me._txt_Article_AdditionalInfo_CustomsOfficeAddition
        End Get
        Set
            Me._txt_Article_AdditionalInfo_CustomsOfficeAddition = Value
        End Set
    End Property

    ''' <summary>
    ''' The three _Report text-field captions that follow match the lbl_ _Report properties one for
    ''' one by suffix: ArticleLabel, ArticleSerial1Label and ArticleSerial2Label.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Artikeletikett bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_ArticleLabel_Production_Report As Text
        Get
            Return Me._txt_Article_AdditionalInfo_ArticleLabel_Production_Report
        End Get
        Set
            Me._txt_Article_AdditionalInfo_ArticleLabel_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the serial label 1 selection caption for the text field, independent of the lbl_
    ''' caption with the same suffix.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Serienetikett 1 bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_ArticleSerial1Label_Production_Report As Text
        Get
            Return Me._txt_Article_AdditionalInfo_ArticleSerial1Label_Production_Report
        End Get
        Set
            Me._txt_Article_AdditionalInfo_ArticleSerial1Label_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last text-field caption in the region and follows the same plain field pattern.
    ''' </summary>
    <Category("Article_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Serienetikett 2 bei Produktion auslösen - Etikettauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfo_ArticleSerial2Label_Production_Report As Text
        Get
            Return Me._txt_Article_AdditionalInfo_ArticleSerial2Label_Production_Report
        End Get
        Set
            Me._txt_Article_AdditionalInfo_ArticleSerial2Label_Production_Report = Value
        End Set
    End Property

    ''' <summary>
    ''' The Category here is RadioButton, not Article_AdditionalInfo. A property grid therefore
    ''' lists these two properties under a RadioButton heading, shared with any other member using
    ''' that exact Category text.
    ''' </summary>
    <Category("RadioButton")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Zusatzinformation - Liefer-Art - Paket' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_AdditionalInfo_DeliveryService_Packet As Text
        Get
            Return Me._rad_Article_AdditionalInfo_DeliveryService_Packet
        End Get
        Set
            Me._rad_Article_AdditionalInfo_DeliveryService_Packet = Value
        End Set
    End Property

    ''' <summary>
    ''' Packet and Transport are captions for the two delivery choices. Each writes only its own
    ''' field, so setting one leaves the other unchanged.
    ''' </summary>
    <Category("RadioButton")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Zusatzinformation - Liefer-Art - Spedition' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Article_AdditionalInfo_DeliveryService_Transport As Text
        Get
            Return Me._rad_Article_AdditionalInfo_DeliveryService_Transport
        End Get
        Set
            Me._rad_Article_AdditionalInfo_DeliveryService_Transport = Value
        End Set
    End Property

#End Region ' Artikel - Zusatzinformation

End Class
