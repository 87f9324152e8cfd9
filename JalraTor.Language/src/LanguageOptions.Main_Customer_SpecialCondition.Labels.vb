' Defines the captions for the customer special-condition screen as settings on the language
' options. It covers the labels and text fields for discount, net and gross price, agency and
' agent commission, scale and validity values, and customer article data. Each auto-implemented
' property holds a Text value and carries three component-model attributes. Description supplies
' German help text for a property grid, and Category "Main_Customer_SpecialCondition" groups every
' entry under one heading. DesignerSerializationVisibility.Content makes a designer write out the
' members of the Text object rather than replace the object as a whole. There is no logic or call
' order here, and the only shared state is the stored values.
#Region "Imports"

Imports System.ComponentModel
Imports CSLanguage
Imports CSDB
Imports CSConstants
Imports CSMethodes

#End Region

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "lbl_Main_Customer_SpecialCondition"

    ''' <summary>
    ''' Caption for the label of the customer's special discount. The property is Overridable, so a
    ''' derived language class can replace the getter or setter, for example to return fixed text,
    ''' without changing this declaration.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Rabatt des Kunden' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Allowance As Text

    ''' <summary>
    ''' Label caption for the customer's gross price. Editing the Description string changes only
    ''' the help text shown in a property grid, not the caption value users see on the form.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_PriceGross As Text

    ''' <summary>
    ''' Label caption for the agency commission in percent. The Category string must stay exactly
    ''' the same as on its neighbours, because a property grid groups entries by exact text.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Agenturprovision in Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_AgencyProvision As Text

    ''' <summary>
    ''' Label caption for the first agent's commission in percent. A matching txt_ property further
    ''' down holds the caption of the corresponding text field.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Vertreterprovision 1 in Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Agent1Provision As Text

    ''' <summary>
    ''' Label caption for the second agent's commission in percent; it pairs with Agent1Provision
    ''' above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Vertreterprovision 2 in Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_Agent2Provision As Text

    ''' <summary>
    ''' According to its Description, this label caption reads "price valid from". That is the text
    ''' the grid shows, whatever the property name suggests.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Preis gültig ab' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScale As Text

    ''' <summary>
    ''' Label caption for the date from which the discount applies, per its Description; it sits
    ''' beside the price-validity label above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Rabatt gültig ab' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_AllowanceScale As Text

    ''' <summary>
    ''' Label caption for the scale (tiered) price. The Description does not state net or gross
    ''' here, while the next entry states gross explicitly.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Staffel-Preis' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScalePriceNet As Text

    ''' <summary>
    ''' Label caption for the gross scale price, the gross counterpart of the previous entry.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Staffel-Preis (Brutto)' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScalePriceGross As Text

    ''' <summary>
    ''' Label caption for the discount scale, the tiered counterpart of the plain Allowance label.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Rabatt-Staffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScaleAllowance As Text

    ''' <summary>
    ''' Label caption for the agency commission in percent inside the scale section. Its Description
    ''' text is shown verbatim as help in the grid.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Agenturprovision ind Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScaleAgencyProvision As Text

    ''' <summary>
    ''' Label caption for the first agent's commission within the scale section.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Vertreterprovision ind Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScaleAgent1Provision As Text

    ''' <summary>
    ''' Label caption for the second agent's commission within the scale section; this is the last
    ''' lbl_ entry in the region.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderkondition - Vertreterprovision 2 ind Prozent' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialCondition_MainScaleAgent2Provision As Text

    ''' <summary>
    ''' First text-field caption. Every txt_ property from here on is described as the caption of a
    ''' text field, not of a label, for "article".
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Article As Text

    ''' <summary>
    ''' Text-field caption for the expiry ("valid until") date of the special condition.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Gültigkeit bis' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_DateOfExpiry As Text

    ''' <summary>
    ''' Caption for the first of five customer article description fields. All five share the same
    ''' Description, so in a property grid only their names tell them apart.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleDescription1 As Text

    ''' <summary>
    ''' Second customer article description field caption; its Description is the same as on the
    ''' first.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleDescription2 As Text

    ''' <summary>
    ''' Third customer article description field caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleDescription3 As Text

    ''' <summary>
    ''' Fourth customer article description field caption.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleDescription4 As Text

    ''' <summary>
    ''' Fifth and last customer article description field caption in the series.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleDescription5 As Text

    ''' <summary>
    ''' Text-field caption for the customer's own article number.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikelnummer des Kunden' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleNumber As Text

    ''' <summary>
    ''' Text-field caption for the customer article code.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Artikel-Code' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_CustomerArticleCode As Text

    ''' <summary>
    ''' Text-field caption for price information attached to the special condition.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis-Information' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_PriceInfo As Text

    ''' <summary>
    ''' Text-field caption for the customer's net price; the gross field follows.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_PriceNet As Text

    ''' <summary>
    ''' Text-field caption for the customer's gross price. It matches the wording of the lbl_
    ''' PriceGross entry but is a separate value, so each must be translated on its own.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_PriceGross As Text

    ''' <summary>
    ''' Text-field caption for a differing agency commission, given as a percent of the special
    ''' price. It applies without a tier, while the numbered properties that follow are per quantity
    ''' tier.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision As Text

    ''' <summary>
    ''' Caption for quantity tier 1 of the differing agency commission. The numeric suffix equals
    ''' the tier number in the Description: 1 here, and up to 10 in the last of the series.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 1. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision1 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 2.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 2. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision2 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 3.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 3. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision3 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 4.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 4. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision4 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 5.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 5. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision5 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 6.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 6. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision6 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 7.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 7. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision7 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 8.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 8. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision8 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 9.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 9. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision9 As Text

    ''' <summary>
    ''' Agency commission caption for quantity tier 10, the highest tier declared for agency
    ''' commission.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Agenturprovision in Prozent des Sonderpreises für die 10. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_AgencyProvision10 As Text

    ''' <summary>
    ''' Text-field caption for a differing commission for agent 1, as a percent of the special price
    ''' and without a tier.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision As Text

    ''' <summary>
    ''' Caption for agent 1's commission at quantity tier 1. The suffix follows the same numbering
    ''' as the agency series.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 1. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision1 As Text

    ''' <summary>
    ''' Agent 1 commission caption for quantity tier 2.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 2. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision2 As Text

    ''' <summary>
    ''' Agent 1 commission caption for quantity tier 3. In this region the agent 1 tier series runs
    ''' from 1 to 3 only, unlike the agency series, which reaches 10.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 3. Mengenstaffel' ein."), Category("Main_Customer_SpecialCondition"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision3 As Text


#End Region


End Class
