' Holds the caption and message texts for three screens as one partial slice of LanguageOptions: a
' report's customer-association search filter, the supplier billing-extras dialog and the
' Ladenzeile category editor. Each property carries Category and Description attributes, so a
' PropertyGrid groups it under the category name and shows the German hint as help text.
' DesignerSerializationVisibility.Content tells the designer serializer to write out the value's
' contents rather than a reference to it. Most properties are auto-implemented and store whatever
' is assigned, Nothing included. Eight billing-extras textbox captions instead go through private
' backing fields whose setters discard Nothing, so they keep their last non-null value. No member
' here reads another, so no call order is required.
Option Explicit On
Option Strict On
Option Infer Off

Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

  ''' <summary>
  ''' Backing store for the Limit textbox caption, read and written only through its explicit
  ''' property below; it starts as Nothing and the getter returns Nothing until a non-null value is
  ''' assigned.
  ''' </summary>
  Private _txt_Main_Distributor_BillingAdditionalInfo_Limit As Text
  ''' <summary>
  ''' Same pattern as the Limit field: reached only through the LimitAssignedBy property, whose
  ''' setter never overwrites it with Nothing.
  ''' </summary>
  Private _txt_Main_Distributor_BillingAdditionalInfo_LimitAssignedBy As Text
  ''' <summary>
  ''' Backing field for the PriceCategory textbox caption; like the other seven fields here, once it
  ''' holds a value it cannot be reset to Nothing through the property.
  ''' </summary>
  Private _txt_Main_Distributor_BillingAdditionalInfo_PriceCategory As Text
  Private _txt_Main_Distributor_BillingAdditionalInfo_Currency As Text
  Private _txt_Main_Distributor_BillingAdditionalInfo_Allowance As Text
  ''' <summary>
  ''' This field and the next two back the "standard" payment, delivery and dispatch textbox
  ''' captions; their setters keep the same null guard as the first five.
  ''' </summary>
  Private _txt_Main_Distributor_BillingAdditionalInfo_PaymentPractice As Text
  Private _txt_Main_Distributor_BillingAdditionalInfo_DeliveryCondition As Text
  Private _txt_Main_Distributor_BillingAdditionalInfo_Dispatch As Text

#Region "Report - Suchauswahl - Kunden-Verbandinfo"
  ''' <summary>
  ''' Auto-property: assigning Nothing stores Nothing, unlike the guarded billing-extras textbox
  ''' properties further down, so a caller reading it must be ready for a null caption.
  ''' </summary>
  <System.ComponentModel.Category("Report_CustomerAssociationInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Verbandinfo - bis Kunde seit' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceTo As Text

  <System.ComponentModel.Category("Report_CustomerAssociationInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Verbandinfo - Kundennummer' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Report_CustomerAssociationInfo_SearchFilter_CustomerNumber As Text

  ''' <summary>
  ''' The Category attribute string "Report_CustomerAssociationInfo" is the group heading shown in
  ''' the property grid, so every property in this region must repeat it exactly to appear under the
  ''' same heading.
  ''' </summary>
  <System.ComponentModel.Category("Report_CustomerAssociationInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Verbandinfo - Kategorie' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Report_CustomerAssociationInfo_SearchFilter_Category As Text

  ''' <summary>
  ''' The chk prefix marks a checkbox caption, yet the value type is the same Text used for labels
  ''' and textboxes, so the same assignment code works for all three control kinds.
  ''' </summary>
  <System.ComponentModel.Category("Report_CustomerAssociationInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Kunden-Verbandinfo - Abfrage Kunde seit' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property chk_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceFrom As Text

#End Region

#Region "Haupt - Lieferanten Faktura-Zusatz"
  ''' <summary>
  ''' The button caption is typed TextType rather than Text, so code that fills captions must handle
  ''' this property apart from the Text-typed labels in the same category.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferanten Faktura-Zusatz' ein."),
  System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Main_Distributor_BillingAdditionalInfo As TextType

  ''' <summary>
  ''' Label captions in this region are auto-properties, so loading an incomplete language set can
  ''' leave any of them as Nothing.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Zahlungs-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_PaymentPractice As Text

  ''' <summary>
  ''' ValutaDays has both a label and a textbox caption, but neither goes through a guarded backing
  ''' field, so unlike most of the other billing-extras textboxes, a Nothing assignment here does
  ''' overwrite the stored value.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Valuta-Tage' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_ValutaDays As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Liefer-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_DeliveryCondition As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Versand-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_Dispatch As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Limit' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_Limit As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Limit vergeben von' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_LimitAssignedBy As Text

  ''' <summary>
  ''' The two yes/no questions, tax calculation and dunning, have only a label caption in this file
  ''' and no matching textbox property.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - MwSt. berechnen ?' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_SalesTaxCalculate As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Lieferant mahnen?' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_DunningLetter As Text
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Preis-Kategorie' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_PriceCategory As Text

  ''' <summary>
  ''' ProductListing likewise appears only as a label caption here, with no textbox counterpart in
  ''' this region.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Artikel-Listung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_ProductListing As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Währung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_Currency As Text

  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten Faktura-Zusatz - Rabatt' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Distributor_BillingAdditionalInfo_Allowance As Text
  ''' <summary>
  ''' Explicit property instead of an auto-property so the setter can filter input; the getter
  ''' simply hands back the shared backing field.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Limit' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_Limit As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_Limit
    End Get
    Set(value As Text)
      ' Exit Property skips the assignment, so a null value is silently dropped: after setting
      ' caption A and then Nothing, the getter still returns A. No exception is raised, so a
      ' caller cannot tell that its assignment was ignored.
      If value Is Nothing Then Exit Property
      ' Stores the reference as given; any later change to that Text instance by the caller is
      ' seen through this property too.
      _txt_Main_Distributor_BillingAdditionalInfo_Limit = value
    End Set
  End Property

  ''' <summary>
  ''' Same null-ignoring pattern as the Limit property; the description text reads "limit was
  ''' assigned by", while the label above uses the shorter wording.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Limit wurde vergeben von' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_LimitAssignedBy As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_LimitAssignedBy
    End Get
    Set(value As Text)
      ' Dropping Nothing here keeps a previously loaded caption if a later language source has no
      ' entry for this field.
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_LimitAssignedBy = value
    End Set
  End Property

  ''' <summary>
  ''' Guarded property for the price-category textbox; its label counterpart above is an unguarded
  ''' auto-property, so the two can differ in whether they may be Nothing.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Preiskategorie' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_PriceCategory As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_PriceCategory
    End Get
    Set(value As Text)
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_PriceCategory = value
    End Set
  End Property

  ''' <summary>
  ''' Currency textbox caption with the same discard-on-Nothing setter; the getter returns Nothing
  ''' only if no non-null value was ever assigned.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Währung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_Currency As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_Currency
    End Get
    Set(value As Text)
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_Currency = value
    End Set
  End Property

  ''' <summary>
  ''' Allowance textbox caption; the setter keeps the existing value whenever the incoming one is
  ''' Nothing.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Pabatt' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_Allowance As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_Allowance
    End Get
    Set(value As Text)
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_Allowance = value
    End Set
  End Property

  ''' <summary>
  ''' The three "standard" captions for payment, delivery and dispatch follow the same getter and
  ''' null-guarded setter, each tied to its own field declared at the top.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Standard Zahlungs-Art' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_PaymentPractice As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_PaymentPractice
    End Get
    Set(value As Text)
      ' Null guard identical to the others; removing it would let a missing entry blank out an
      ' already assigned caption.
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_PaymentPractice = value
    End Set
  End Property

  ''' <summary>
  ''' Standard delivery-condition textbox caption, backed by its own field and protected from
  ''' Nothing in the same way.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Standard Liefer-Art' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_DeliveryCondition As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_DeliveryCondition
    End Get
    Set(value As Text)
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_DeliveryCondition = value
    End Set
  End Property

  ''' <summary>
  ''' Standard dispatch textbox caption; last of the eight guarded properties in this region.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Standard Versand-Art' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_Dispatch As Text
    Get
      Return _txt_Main_Distributor_BillingAdditionalInfo_Dispatch
    End Get
    Set(value As Text)
      If value Is Nothing Then Exit Property
      _txt_Main_Distributor_BillingAdditionalInfo_Dispatch = value
    End Set
  End Property

  ''' <summary>
  ''' Auto-property, so unlike the eight guarded textbox captions above it, this one accepts and
  ''' stores Nothing.
  ''' </summary>
  <System.ComponentModel.Category("Main_Distributor_BillingAdditionalInfo"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten Faktura-Zusatz - Valuta-Tage' ein."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Distributor_BillingAdditionalInfo_ValutaDays As Text

#End Region

#Region "LadenzeileCategory"
  ''' <summary>
  ''' Start of the Ladenzeile category editor texts; as in the billing region, the button caption is
  ''' TextType while labels and textboxes are Text.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ladenzeile-Kategorie' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_LadenzeileCategory As TextType

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Headline As Text

  ''' <summary>
  ''' The headline captions for register, search and selection sit in the same category and are told
  ''' apart in the grid only by their property names.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Headline_Register As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Headline_Search As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Headline_Selection As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Name As Text

  ''' <summary>
  ''' The property is named State while the description calls it the country ("Land"); the matching
  ''' textbox caption below follows the same naming.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Land' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_State As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Interface - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Interface_Headline As Text

  ''' <summary>
  ''' Caption for the interface info label; all of these Ladenzeile properties are auto-properties
  ''' with no null guard.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Interface - Info' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_LadenzeileCategory_Interface_ReplicationInfo As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ladenzeile-Kategorie - Kategorie-Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_LadenzeileCategory_Name As Text

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ladenzeile-Kategorie - Land der Ladenzeile Kategorie' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_LadenzeileCategory_State As Text

  ''' <summary>
  ''' The list view itself takes a Text caption, while its column headers below are plain Strings.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ladenzeile-Kategorie - Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_LadenzeileCategory As Text

  ''' <summary>
  ''' Column headers are typed String, so they hold raw text and default to Nothing until assigned.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ladenzeile-Kategorie - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_LadenzeileCategory_Name As String

  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ladenzeile-Kategorie - Interface' ein."),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_LadenzeileCategory_Interface_Import As String

  ''' <summary>
  ''' The description joins two strings with vbNewLine, so the grid's help text shows the
  ''' placeholder hint on its own line; the message text should keep the #return# token literally.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Löschen' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_LadenzeileCategory_Delete As String

  ''' <summary>
  ''' The description asks for three tokens to stay in the text: #return#, #Zeit# for the deletion
  ''' date and time, and #Benutzer# for the user who deleted the record. Renaming or dropping a
  ''' token in a translation leaves nothing for that value to fill.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Bereits Gelöscht' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
   System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_LadenzeileCategory_Killed As String

  ''' <summary>
  ''' Message for a record that already exists; like the other two messages it is a plain String and
  ''' documents only the #return# token.
  ''' </summary>
  <System.ComponentModel.Category("LadenzeileCategory"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Bereits Vorhanden' ein." & vbNewLine &
                                    "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_LadenzeileCategory_DoubleRecord As String

#End Region


End Class
