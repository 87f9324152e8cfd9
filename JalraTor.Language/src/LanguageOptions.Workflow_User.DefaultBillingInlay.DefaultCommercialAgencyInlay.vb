Imports System.ComponentModel
Imports JalraTor.Language.Control

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


#Region "iLanguage_KanBan"

#Region "Controls"

#Region "Labels"

#Region "Leer-Objekte"

#End Region

#Region "Pack 1 - Performancecenter"

#Region "Config"

#Region "Workflow_User"

#Region "DefaultBillingInlay_ArticleTextTransferSelection"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Bestellung - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Bestellung - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Booking() As Text
    Get
      ' The getter returns the stored field exactly as it is and creates nothing. If no Text was
      ' ever assigned, callers and the property grid get Nothing.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Booking
    End Get
    Set(ByVal value As Text)
      ' Any value is stored without a check, Nothing included. No change event is raised, so an
      ' open property grid or a bound control is not told that the caption object was replaced.
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextFromDocument_Booking = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Angebot - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Angebot - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Offering() As Text
    Get
      ' DesignerSerializationVisibility.Content makes the designer write the members of the
      ' object returned here instead of assigning a new one. The getter therefore has to return
      ' a live instance at design time, or there is nothing to serialize.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Offering
    End Get
    Set(ByVal value As Text)
      ' The property is Overridable. A derived class whose setter skips the base call leaves
      ' this field unchanged, and the base getter keeps returning the old caption.
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Offering = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Auftrag - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Auftrag - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Order() As Text
    Get
      ' Designer-generated code reaches the caption's members through this property name.
      ' Renaming the property breaks that code even though the field stays the same.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Order
    End Get
    Set(ByVal value As Text)
      ' The Description attribute repeats the summary text. The property grid shows the
      ' attribute and code tooltips show the summary, so a wording change has to go into both.
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Order = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Lieferschein - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Lieferschein - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Delivery() As Text
    Get
      ' Billing and HV each keep their own customer-language caption for the delivery note.
      ' Changing this one leaves the HV caption as it is.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Delivery
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Delivery = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Rechnung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Rechnung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Bill() As Text
    Get
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Bill
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Bill = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Gutschrift - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Gutschrift - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Credit() As Text
    Get
      ' The credit note caption is stored like the others, with no fallback to a shared text if
      ' it is left empty.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Credit
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Credit = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Bestellung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Lieferanten' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung Faktura - Bestellung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Lieferanten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Booking() As Text
    Get
      ' Unlike the other ArticleTextInLanguage captions, the Description of this Booking entry
      ' names the supplier's language, not the customer's. Caption text entered here has to
      ' follow that wording, not the property name.
      Return _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Booking
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultBillingInlay_ArticleTextInLanguage_Booking = value
    End Set
  End Property

#End Region

#Region "DefaultBillingInlay_DocumentNumberShow"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Beleg-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Beleg-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumber() As Text
    Get
      ' The three DocumentNumberShow captions label alternative radio buttons: document number,
      ' free document number and process number. Each has its own field, so editing one leaves
      ' the others as they were.
      Return _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumber
    End Get
    Set(ByVal value As Text)
      ' Assigning a new Text swaps the caption object for this option only. The other two
      ' options of the group are not affected.
      _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumber = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Freie Beleg-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Freie Beleg-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumberFree() As Text
    Get
      ' The free document number option has its own caption object, independent of the plain
      ' document number caption above.
      Return _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumberFree
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_DocumentNumberFree = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Vorgangs-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Anzeige Beleg-Historie - Vorgangs-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_ProcessNumber() As Text
    Get
      ' The process number caption completes the set of three billing history options. All three
      ' share the Workflow_User category.
      Return _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_ProcessNumber
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultBillingInlay_DocumentNumberShow_ProcessNumber = value
    End Set
  End Property

#End Region

#Region "DefaultBillingInlay_ArticlePriceInCustomerCondition"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - keine' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - keine' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_None() As Text
    Get
      ' The billing captions for taking manual prices into customer special conditions cover
      ' three options: none, prompt and direct transfer. Their HV counterparts are stored
      ' separately.
      Return _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_None
    End Get
    Set(ByVal value As Text)
      ' Nothing can be assigned here without error. What then shows for the none option depends
      ' on how the caption is read.
      _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_None = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Abfrage' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Abfrage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Request() As Text
    Get
      ' The prompt option of the billing price-transfer group. Its text is separate from the HV
      ' group's captions.
      Return _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Request
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Request = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - direkte Übernahme' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung Faktura - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - direkte Übernahme' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Transfer() As Text
    Get
      ' The direct transfer option of the billing price-transfer group. The field is replaced as
      ' a whole on assignment.
      Return _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Transfer
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultBillingInlay_ArticlePriceInCustomerCondition_Transfer = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_DocumentNumberShow"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer - Überschrift' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_Headline() As Text
    Get
      ' The headline and the label text of one setting are separate properties with separate
      ' fields, so the heading and the text beneath it are edited independently.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_Headline
    End Get
    Set(ByVal value As Text)
      ' The setter replaces the headline caption only. The paired body label keeps its current
      ' value.
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Verfolgung / Historie - Beleg-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow() As Text
    Get
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_DocumentTypeInput"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg-Kunde bei Links-Klick' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg-Kunde bei Links-Klick' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentTypeInput_Customer_Headline() As Text
    Get
      ' The customer document-type headline for left-click input is a single label. No body
      ' caption is kept alongside it.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentTypeInput_Customer_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_DocumentTypeInput_Customer_Headline = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_ArticleTextTransferSelection"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg-Kunde Übernahme von Artikeltexten' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg-Kunde Übernahme von Artikeltexten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextTransferSelection_Customer_Headline() As Text
    Get
      ' The HV article text transfer headline is a label apart from the checkboxes it heads.
      ' Each checkbox keeps its own caption.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextTransferSelection_Customer_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextTransferSelection_Customer_Headline = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_StandardInput"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg Eingabe-Art bei Links-Klick' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Voreinstellung Beleg Eingabe-Art bei Links-Klick' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput_Headline() As Text
    Get
      ' The StandardInput headline and the StandardInput label are two captions. Changing the
      ' heading does not change the label for the default input type.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Standard Beleg Eingabe-Art' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Standard Beleg Eingabe-Art' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput() As Text
    Get
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_StandardInput = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Überschrift' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_Headline() As Text
    Get
      ' This headline belongs to the HV price-transfer setting and is stored apart from the body
      ' label below it.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_Headline
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition() As Text
    Get
      ' The body label of the HV price-transfer setting has its own field. Assigning the
      ' headline does not touch it.
      Return _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition
    End Get
    Set(ByVal value As Text)
      _lbl_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_ArticleTextTransferSelection"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Angebot - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Angebot - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Offering() As Text
    Get
      ' The HV from-document checkboxes hold one caption per document type: offer, order,
      ' delivery note, invoice and credit note. Each type is edited on its own.
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Offering
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Offering = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Auftrag - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Auftrag - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Order() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Order
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Order = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Lieferschein - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Lieferschein - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Delivery() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Delivery
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Delivery = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Rechnung - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Rechnung - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Bill() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Bill
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Bill = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Gutschrift - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Gutschrift - Standard Artikeltext Übernahme bevorzugt aus dem übernommenen Beleg' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Credit() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Credit
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextFromDocument_Credit = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Angebot - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Angebot - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Offering() As Text
    Get
      ' The HV customer-language checkboxes are kept apart from the HV from-document checkboxes
      ' for the same document types, so matching captions must be entered twice.
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Offering
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Offering = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Auftrag - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Auftrag - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Order() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Order
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Order = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Lieferschein - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Lieferschein - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Delivery() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Delivery
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Delivery = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Rechnung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Rechnung - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Bill() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Bill
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Bill = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Gutschrift - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Voreinstellung HV - Gutschrift - Standard Artikeltext Übernahme bevorzugt in der Sprache des Kunden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Credit() As Text
    Get
      Return _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Credit
    End Get
    Set(ByVal value As Text)
      _chk_Workflow_User_DefaultCommercialAgencyInlay_ArticleTextInLanguage_Credit = value
    End Set
  End Property

#End Region

#Region "DefaultCommercialAgencyInlay_DocumentNumberShow"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Beleg-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Beleg-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumber() As Text
    Get
      ' The commercial agency (HV) document number captions keep fields of their own. They do
      ' not follow edits to the billing captions that have the same wording.
      Return _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumber
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumber = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Freie Beleg-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Freie Beleg-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumberFree() As Text
    Get
      ' The HV free document number option is stored apart from the billing option with the same
      ' wording.
      Return _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumberFree
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_DocumentNumberFree = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Vorgangs-Nummer' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Anzeige Beleg-Historie - Vorgangs-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_ProcessNumber() As Text
    Get
      ' The HV process number option finishes the HV set of three history options, each held in
      ' its own field.
      Return _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_ProcessNumber
    End Get
    Set(ByVal value As Text)
      _rad_Workflow_User_DefaultCommercialAgencyInlay_DocumentNumberShow_ProcessNumber = value
    End Set
  End Property

#End Region

  ''' <summary>
  ''' Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - keine' ein.
  ''' </summary>
  <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - User - Voreinstellung HV - Übernahme händisch eingegebener Artikelpreise in Kunden-Sonderkondition - keine' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_None() As Text
    Get
      ' This property sits outside the inner #Region blocks but carries the same Category.
      ' Grouping in the property grid comes from the Category string alone, so it still appears
      ' under Workflow_User.
      Return _rad_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_None
    End Get
    Set(ByVal value As Text)
      ' As with every setter here, the value is stored unchecked and the category grouping stays
      ' the same whatever is assigned.
      _rad_Workflow_User_DefaultCommercialAgencyInlay_ArticlePriceInCustomerCondition_None = value
    End Set
  End Property


#End Region

#End Region

#End Region

#End Region

#End Region

#End Region

End Class
