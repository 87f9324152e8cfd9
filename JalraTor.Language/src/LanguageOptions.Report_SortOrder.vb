Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "ComboBox"

#Region "Report_SortOrder"

#Region "Shipping Address"
  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Straße' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Straße' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_Street() As String
    Get
      ' All sort-order captions share the single Category "Report_SortOrder", whichever #Region
      ' they sit in. Regions exist only in the source, so the property editor shows one flat
      ' group.
      Return Me._cmbitm_Report_SortOrder_ShippingAddress_Street
    End Get
    Set(ByVal value As String)
      ' The value is stored exactly as given, with no check. Nothing or an empty string is kept
      ' and handed back by the getter, so any fallback for a blank caption has to happen where the
      ' caption is read.
      Me._cmbitm_Report_SortOrder_ShippingAddress_Street = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Ort-Teil' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Ort-Teil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_District() As String
    Get
      ' No DisplayName attribute is set, so the property editor lists this entry under its
      ' property name. Renaming the property changes what a translator sees and breaks every
      ' reference to it.
      Return Me._cmbitm_Report_SortOrder_ShippingAddress_District
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ShippingAddress_District = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Bundesland' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Bundesland' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_FederalState() As String
    Get
      ' The Description marks this entry as 'Bundesland', separate from the State entry below,
      ' which is marked 'Land'. Keep that pairing when adding or translating entries.
      Return Me._cmbitm_Report_SortOrder_ShippingAddress_FederalState
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ShippingAddress_FederalState = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Land' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Lieferadresse-Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ShippingAddress_State() As String
    Get
      ' This is the 'Land' caption, not 'Bundesland'. The name State goes with 'Land' here and in
      ' the Billing and Address groups.
      Return Me._cmbitm_Report_SortOrder_ShippingAddress_State
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ShippingAddress_State = value
    End Set
  End Property
#End Region
#Region "Billing Address"
  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 1' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_Company1() As String
    Get
      ' The Billing group uses the same field suffixes as the Address group further down. An entry
      ' added to one group has no counterpart in the other until it is added there too.
      Return Me._cmbitm_Report_SortOrder_BillingAddress_Company1
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_Company1 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 2' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 2' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_Company2() As String
    Get
      ' The property is Overridable, so a derived class can replace the get or set. Code that
      ' reads the caption through this property sees the override, while reads of the backing
      ' field do not.
      Return Me._cmbitm_Report_SortOrder_BillingAddress_Company2
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_Company2 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 3' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Firmenbezeichnung 3' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_Company3() As String
    Get
      Return Me._cmbitm_Report_SortOrder_BillingAddress_Company3
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_Company3 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Ort' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_City() As String
    Get
      ' 'Ort' (City) and 'Ort-Teil' (District) are separate entries with separate backing fields.
      ' Editing one caption leaves the other unchanged.
      Return Me._cmbitm_Report_SortOrder_BillingAddress_City
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_City = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-PLZ' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-PLZ' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_Postcode() As String
    Get
      ' The caption is free text only. Nothing here links the displayed text to the actual sort
      ' key, so translating it cannot change the sort order.
      Return Me._cmbitm_Report_SortOrder_BillingAddress_Postcode
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_Postcode = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Straße' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Straße' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_Street() As String
    Get
      Return Me._cmbitm_Report_SortOrder_BillingAddress_Street
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_Street = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Ort-Teil' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Ort-Teil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_District() As String
    Get
      Return Me._cmbitm_Report_SortOrder_BillingAddress_District
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_District = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Bundesland' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Bundesland' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_FederalState() As String
    Get
      Return Me._cmbitm_Report_SortOrder_BillingAddress_FederalState
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_FederalState = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Land' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Rechnungsadresse-Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_BillingAddress_State() As String
    Get
      ' This is the 'Land' entry of the Billing group. FederalState above is 'Bundesland'.
      Return Me._cmbitm_Report_SortOrder_BillingAddress_State
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_BillingAddress_State = value
    End Set
  End Property
#End Region
#Region "Address"
  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 1' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_Company1() As String
    Get
      ' The Address group repeats the Billing group's fields under the Address_ prefix. The
      ' Descriptions differ only by 'Adresse' versus 'Rechnungsadresse', so that word is the only
      ' cue in the editor.
      Return Me._cmbitm_Report_SortOrder_Address_Company1
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_Company1 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 2' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 2' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_Company2() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_Company2
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_Company2 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 3' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Firmenbezeichnung 3' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_Company3() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_Company3
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_Company3 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Ort' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_City() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_City
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_City = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-PLZ' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-PLZ' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_Postcode() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_Postcode
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_Postcode = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Straße' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Straße' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_Street() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_Street
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_Street = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Ort-Teil' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Ort-Teil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_District() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_District
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_District = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Bundesland' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Bundesland' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_FederalState() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Address_FederalState
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_FederalState = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Land' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Adresse-Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Address_State() As String
    Get
      ' This is the 'Land' entry of the Address group. FederalState above is 'Bundesland'.
      Return Me._cmbitm_Report_SortOrder_Address_State
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Address_State = value
    End Set
  End Property
#End Region
#Region "Document"
  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Nummer' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Nummer' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Document_Number() As String
    Get
      ' The document entries carry a "Document_" prefix. NumberCustomer and DateCustomer are the
      ' customer's own number and date, distinct from Number and Date.
      Return Me._cmbitm_Report_SortOrder_Document_Number
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Document_Number = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Datum' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Datum' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Document_Date() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Document_Date
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Document_Date = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Nummer des Kunden' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Nummer des Kunden' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Document_NumberCustomer() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Document_NumberCustomer
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Document_NumberCustomer = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Datum des Kunden' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Beleg-Datum des Kunden' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Document_DateCustomer() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Document_DateCustomer
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Document_DateCustomer = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Vorgangs-Nummer' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Beleg - Vorgangs-Nummer' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Document_NumberProcess() As String
    Get
      ' 'Vorgangs-Nummer' is kept apart from 'Beleg-Nummer'. Number and NumberProcess are two
      ' entries, not one.
      Return Me._cmbitm_Report_SortOrder_Document_NumberProcess
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Document_NumberProcess = value
    End Set
  End Property
#End Region

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Kassenbuchung - Datum' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Kassenbuchung - Datum' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_CashRegister_Date() As String
    Get
      ' CashRegister and ArticleBooking entries sit outside any inner region but carry the same
      ' Category. The editor therefore shows them among the other sort-order entries.
      Return Me._cmbitm_Report_SortOrder_CashRegister_Date
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_CashRegister_Date = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikelbuchung - Buchungsdatum' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikelbuchung - Buchungsdatum' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ArticleBooking_Date() As String
    Get
      Return Me._cmbitm_Report_SortOrder_ArticleBooking_Date
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ArticleBooking_Date = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikelbuchung - Buchung-Art' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikelbuchung - Buchung-Art' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ArticleBooking_Type() As String
    Get
      ' 'Buchung-Art' belongs to the ArticleBooking entries, next to the booking date above, not
      ' to the Article group below.
      Return Me._cmbitm_Report_SortOrder_ArticleBooking_Type
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ArticleBooking_Type = value
    End Set
  End Property

#Region "Article"
  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Nummer' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Nummer' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Number() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Number
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Number = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Nummer des Lieferanten' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Nummer des Lieferanten' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ArticleDistributor_Number() As String
    Get
      ' The name starts with ArticleDistributor_ rather than Article_. A search on the
      ' "cmbitm_Report_SortOrder_Article_" prefix misses this entry even though it sits in the
      ' Article region.
      Return Me._cmbitm_Report_SortOrder_ArticleDistributor_Number
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ArticleDistributor_Number = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Code' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Code' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Code() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Code
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Code = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Seriennummer - Seriennummer' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Seriennummer - Seriennummer' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_ArticleSerialNumber() As String
    Get
      ' The name has no underscore after Article, unlike its neighbours. Prefix searches on
      ' "Article_" also miss this entry.
      Return Me._cmbitm_Report_SortOrder_ArticleSerialNumber
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_ArticleSerialNumber = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Matchcode' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Matchcode' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Matchcode() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Matchcode
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 1' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Description1() As String
    Get
      ' Description1 to Description5 are five independent entries, one per 'Artikel-Bezeichnung'
      ' field. The number in the name matches the number in the Description.
      Return Me._cmbitm_Report_SortOrder_Article_Description1
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Description1 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 2' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 2' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Description2() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Description2
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Description2 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 3' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 3' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Description3() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Description3
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Description3 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 4' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 4' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Description4() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Description4
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Description4 = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 5' zurück 
  ''' oder legt ihn fest.
  ''' </summary>
  <ComponentModel.Category("Report_SortOrder")>
  <ComponentModel.Description("Hier geben Sie den Text eines Combobox-Eintrags für 'Report - Sortierung - Artikel-Bezeichnung 5' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmbitm_Report_SortOrder_Article_Description5() As String
    Get
      Return Me._cmbitm_Report_SortOrder_Article_Description5
    End Get
    Set(ByVal value As String)
      Me._cmbitm_Report_SortOrder_Article_Description5 = value
    End Set
  End Property
#End Region
#End Region

#End Region

#Region "Schaltflächen-Beschriftungen"

#Region "RunningDelete_Document"

  ''' <summary>
  ''' Gibt die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Belege - Start' zurück oder legt sie fest.
  ''' </summary>
  <ComponentModel.Category("RunningDelete_Document")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Belege - Start' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_RunningDelete_Document_Start() As TextType
    Get
      ' With DesignerSerializationVisibility.Content the designer writes the members of the object
      ' this getter returns, instead of assigning a new object through the setter. The getter must
      ' therefore return an instance, not Nothing, for saved captions to land.
      Return Me._btn_RunningDelete_Document_Start
    End Get
    Set(ByVal value As TextType)
      ' Assigning here replaces the whole object. Anything the editor had written into the
      ' previous instance is no longer reachable through this property.
      Me._btn_RunningDelete_Document_Start = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Überschrift' zurück oder legt sie fest.
  ''' </summary>
  <ComponentModel.Category("RunningDelete_Document")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Überschrift' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Document_Headline() As Text
    Get
      ' Label entries are typed Text, while the button entry above is TextType. Copying one kind
      ' to make the other requires changing the type in the property signature, the setter
      ' parameter and the backing field.
      Return Me._lbl_RunningDelete_Document_Headline
    End Get
    Set(ByVal value As Text)
      ' Assigning Nothing is accepted. The getter then returns Nothing, leaving Content
      ' serialization no object to write into.
      Me._lbl_RunningDelete_Document_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Info' zurück oder legt sie fest.
  ''' </summary>
  <ComponentModel.Category("RunningDelete_Document")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Info' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Document_Info() As Text
    Get
      ' This sits in Category "RunningDelete_Document", apart from "Report_SortOrder", so it
      ' appears in its own group in the property editor.
      Return Me._lbl_RunningDelete_Document_Info
    End Get
    Set(ByVal value As Text)
      ' No check is made, so the last value set wins. Nothing is kept as-is.
      Me._lbl_RunningDelete_Document_Info = value
    End Set
  End Property

  ''' <summary>
  ''' Gibt die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Belege Voreinstellung' zurück oder legt sie 
  ''' fest.
  ''' </summary>
  <ComponentModel.Category("RunningDelete_Document")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Belege - Belege Voreinstellung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningDelete_Document_Document() As Text
    Get
      ' The name ends in Document_Document; the Description 'Belege Voreinstellung' is what tells
      ' it apart from Headline and Info.
      Return Me._lbl_RunningDelete_Document_Document
    End Get
    Set(ByVal value As Text)
      ' Like the other label entries, this stores the given object as-is, and Nothing is accepted.
      Me._lbl_RunningDelete_Document_Document = value
    End Set
  End Property
#End Region

#End Region

End Class
