Option Strict Off

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Wert' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_Sum As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Zwischensumme' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_SubSum As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Info zu Zahlungsplan Manuell / automatisch' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_PaymentShedule As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Sachbearbeiter' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Clerk As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Sammel Beleg-Nummer' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CollectiveBillNumber As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_Company1 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_Company2 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_Company3 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_State As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Postleitzahl' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_PostCode As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_City As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Besuch - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Visitor_Street As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_Company1 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_Company2 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_Company3 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_State As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Postleitzahl' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_PostCode As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_City As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Liefer - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Shipping_Street As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_Company1 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_Company2 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_Company3 As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_State As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Postleitzahl' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_PostCode As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_City As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Rechnung - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_Billing_Street As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Lastname As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Firstname As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Title As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_State As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Postleitzahl' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_PostCode As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Ort' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_City As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Bezeichnung 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Street As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Adresse - Ansprechpartner - Anrede' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Salutation As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegübernahme in Prozent' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Transfer_Percent As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegübernahme - Summe in Auftrag' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Transfer_Sum_Order As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegübernahme - Summe in Lieferschein' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Transfer_Sum_Delivery As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegübernahme - Summe in Rechnung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Transfer_Sum_Bill As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Belegübernahme - Summe in Gutschrift' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_Transfer_Sum_Credit As Text

  ''' <summary>
  ''' Textfeld Einstellung
  ''' </summary>

  <ComponentModel.Category("TextBoxPlaceHolder")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Skontodatum 1' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Document_CashDiscount_Date1 As Text

End Class
