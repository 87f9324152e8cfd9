Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision 1. Jahr' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision 1. Jahr' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_MediaLicenceProvision_ProvisionFirstYear As String

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision 2. Jahr' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision 2. Jahr' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_MediaLicenceProvision_ProvisionSecondYear As String

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision Folgejahre' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Rabattvereinbarung - Provision Folgejahre' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_MediaLicenceProvision_ProvisionFollowingYears As String

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Zahlung-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Zahlung-Art' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_MediaLicenceProvision_PaymentPractice As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision 1. Jahr' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision 1. Jahr' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_MediaLicenceProvision_ProvisionFirstYear As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision 2. Jahr' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision 2. Jahr' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_MediaLicenceProvision_ProvisionSecondYear As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision Folgejahre' ein.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Rabattvereinbarung - Provision Folgejahre' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_MediaLicenceProvision_ProvisionFollowingYears As Text


  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Rabattvereinbarung - Löschen' ein.
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Rabattvereinbarung - Löschen' ein." & vbNewLine &
                                                                                             "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property msg_MediaLicenceProvision_Delete As String
  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Haupt - Rabattvereinbarung - Bereits Gelöscht' ein.
  ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
  ''' </summary>
  <System.ComponentModel.Category("MediaLicenceProvision"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Rabattvereinbarung - Bereits Gelöscht' ein." & vbNewLine &
                                                                                             "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property msg_MediaLicenceProvision_Killed As String


  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'EDI' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'EDI' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property btn_Main_Document_EDI As TextType
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Bestell-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Bestell-Art' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_OrderType As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Referenznummer-Sammelbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Referenznummer-Sammelbestellung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_RefNumberCentralisedBuying As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Referenznummer-Filialnummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Referenznummer-Filialnummer' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_RefNumberStoreNumber As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Transport-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Transport-Art' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_TransportType As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Liefer-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Liefer-Art' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_DeliveryType As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - EDI-Kontakt' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - EDI-Kontakt' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_Contact As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'EDI - Hinweis Streckenbestelulng' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'EDI - Hinweis Streckenbestelulng' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Main_Document_EDI_DistanceOrderInfo As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Referenznummer-Sammelbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Referenznummer-Sammelbestellung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_Main_Document_EDI_RefNumberCentralisedBuying As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Referenznummer-Filialnummer' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Referenznummer-Filialnummer' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_Main_Document_EDI_RefNumberStoreNumber As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'EDI - EDI-Kontakt' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'EDI - EDI-Kontakt' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_Main_Document_EDI_Contact As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Hinweis Streckenbestelulng' ein.
  ''' </summary>
  <System.ComponentModel.Category("Main_Document_EDI"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'EDI - Hinweis Streckenbestelulng' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_Main_Document_EDI_DistanceOrderInfo As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '120' Bestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '120' Bestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_OrderStock As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '220' Kundenauftrag beim Großhandel' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '220' Kundenauftrag beim Großhandel' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_CustomerOrder As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '221' Abrufbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '221' Abrufbestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_CallOffOrder As Text


  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '226' Teilabruf aus Abrufbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '226' Teilabruf aus Abrufbestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_PartFromCallOffOrder As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '227' Kommissionsbestellung ' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '227' Kommissionsbestellung ' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_OrderCommission As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '228' Ausstellungsbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '228' Ausstellungsbestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_OrderExhibition As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '126' Streckenbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '126' Streckenbestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_ThirdPartyOrder As Text


  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '248' Offener Bestellbestand des Großhandels' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '248' Offener Bestellbestand des Großhandels' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_OpenPurchaseOrderQuantity As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '447' Sammelbestellung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - '447' Sammelbestellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_CentralisedBuying As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YA8' Ausnahmebestellung Lager (120)' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YA8' Ausnahmebestellung Lager (120)' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_ExceptionOrderStock As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YS8' Ausnahmebestellung Sammelbestellung (447)' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YS8' Ausnahmebestellung Sammelbestellung (447)' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_ExceptionOrderCentralisedBuying As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YK8' Ausnahmebestellung Kommission (227)' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Bestell-Art - 'YK8' Ausnahmebestellung Kommission (227)' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_OrderType_ExceptionOrderCommission As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '1' Seefracht' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '1' Seefracht' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_SeaFreight As Text

  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '2' Bahnfracht' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '2' Bahnfracht' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_RailFreight As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '21' Bahn Express' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '21' Bahn Express' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_RailExpress As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '22' Bahn Waggon' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '22' Bahn Waggon' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_RailWagon As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '3' Straße (LKW)' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '3' Straße (LKW)' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_Street As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '30' Spedition' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '30' Spedition' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_Dispatch As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '4' Luftfracht' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '4' Luftfracht' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_AirFreight As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '5' Postsendung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '5' Postsendung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_PostalItem As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '50' Paketdienst' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '50' Paketdienst' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_ParcelService As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '51' Paketdienst Express' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '51' Paketdienst Express' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_ParcelServiceExpress As Text
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '90' Abholung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Article_Inventory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'EDI - Transport-Art - '90' Abholung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property rad_Main_Document_EDI_TransportType_PickUp As Text

End Class
