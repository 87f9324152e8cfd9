Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. VVJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. VVJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePPY As String
        Get
            ' The list-view column captions are plain String with no guard. Whatever is
            ' assigned, including Nothing or an empty string, is returned unchanged.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePPY
        End Get
        Set
            ' Stored as given. No trimming, length limit or empty check is applied.
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePPY = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. VJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. VJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePY As String
        Get
            ' Separate field from the neighbouring sales columns. Each column caption is
            ' edited on its own.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePY
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePY = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz kum. VJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz kum. VJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePYCum As String
        Get
            ' Returns the stored caption unchanged. It may be Nothing if Nothing was assigned.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePYCum
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumePYCum = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. LfdJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Umsatz ges. LfdJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumeAY As String
        Get
            ' Each of these column captions has its own Category entry in the grid. Renaming
            ' the Category string moves the column into another grid group.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumeAY
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_SalesVolumeAY = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz ges. VJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz ges. VJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePY As String
        Get
            ' The season columns mirror the plain sales columns but keep their own fields.
            ' Changing one set does not affect the other.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePY
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePY = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz kum. VJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz kum. VJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePYCum As String
        Get
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePYCum
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumePYCum = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz ges. LfdJ' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - HV. Saison Umsatz ges. LfdJ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumeAY As String
        Get
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumeAY
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Saison_SalesVolumeAY = Value
        End Set
    End Property

#Region "Ticket [0003392] - Feldüberprüfung von Adressdaten Kunde noch Lieferant"
    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Lieferant' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Lieferant' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Distributor As String
        Get
            ' This property sits in a different region from the sales columns but carries the
            ' same Category string. The grid therefore lists it in the same group as those
            ' columns.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Distributor
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Distributor = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Kundennummer Lieferant' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0003392_BelroLix"),
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Kundennummer Lieferant' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_CustomerNumberDistributor As String
        Get
            ' Caption only. The customer number itself is not held here.
            Return _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_CustomerNumberDistributor
        End Get
        Set
            _lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_CustomerNumberDistributor = Value
        End Set
    End Property
#End Region

#Region "Ticket [0003765] - Schnittstelle - Amazon - Übergabe an Logistik"
#Region "Interface"
#Region "Control"
#Region "Labels"
    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für Überschrift 'Schnittstelle - Lorrevik - Abgleich-Datei' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für Überschrift 'Schnittstelle - Lorrevik - Abgleich-Datei' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentOrder_Headline As Text
        Get
            ' The property is marked with DesignerSerializationVisibility.Content. The
            ' designer therefore writes out the members of the returned Text object instead of
            ' replacing the reference. The object handed out here is the one whose contents
            ' get persisted.
            Return _lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentOrder_Headline
        End Get
        Set
            ' Unlike the import captions further down, this setter has no Nothing check.
            ' Assigning Nothing clears the field, and the getter then returns Nothing.
            _lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentOrder_Headline = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für Überschrift 'Schnittstelle - Lorrevik - Abgleich-Datei' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für Überschrift 'Schnittstelle - Lorrevik - Abgleich-Datei' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentBill_Headline As Text
        Get
            ' This shares its description text with the order headline but has its own field.
            ' Editing one caption never changes the other.
            Return _lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentBill_Headline
        End Get
        Set
            _lbl_Replication_CustomerIndividual_0004092_Lorrevik_DocumentBill_Headline = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - DORRAFEN - Import - Rechnung - AMAZON - Kommission - Überschrift' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - DORRAFEN - Import - Rechnung - AMAZON - Kommission - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Amazon_Headline As Text
        Get
            ' The grid shows the same description for this and the next headline, so only the
            ' property name tells them apart. Each has its own field.
            Return _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Amazon_Headline
        End Get
        Set
            _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Amazon_Headline = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - DORRAFEN - Import - Rechnung - AMAZON - Kommission - Überschrift' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - DORRAFEN - Import - Rechnung - AMAZON - Kommission - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Ralteza_Headline As Text
        Get
            ' Separate field from the previous headline despite the identical description.
            ' Nothing is stored unchecked.
            Return _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Ralteza_Headline
        End Get
        Set
            _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_Ralteza_Headline = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Eingabe des Zahlungsziels' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Eingabe des Zahlungsziels' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_PaymentDestination As Text
        Get
            ' Caption only. No payment value is stored or validated here.
            Return _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_PaymentDestination
        End Get
        Set
            _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_PaymentDestination = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Eingabe des MwSt.-Satz' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstelle - Abgleich - Eingabe des MwSt.-Satz' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_SalesTax As Text
        Get
            ' Caption only. No tax rate is stored or validated here.
            Return _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_SalesTax
        End Get
        Set
            _lbl_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_SalesTax = Value
        End Set
    End Property
#End Region
#End Region

#Region "Messages"
    ''' <summary>
    '''  Hier geben Sie die Nachricht für 'Schnittstelle - DORRAFEN - Import - Rechnung - Kommission - Kunde nicht gefunden' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Nachricht für 'Schnittstelle - DORRAFEN - Import - Rechnung - Kommission - Kunde nicht gefunden' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CustomerNotFound As String
        Get
            ' Message texts are plain String, not Text. Content serialization applies to the
            ' string value itself, and Nothing or an empty string is returned exactly as
            ' stored.
            Return _msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CustomerNotFound
        End Get
        Set
            ' No Nothing check. A caller showing this message gets Nothing back if Nothing was
            ' assigned.
            _msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CustomerNotFound = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Nachricht für 'Schnittstelle - DORRAFEN - Import - Rechnung - Kommission - Kommissionslager nicht gefunden' ein.
    ''' </summary>
    <Category("Interface"),
     Description("Hier geben Sie die Nachricht für 'Schnittstelle - DORRAFEN - Import - Rechnung - Kommission - Kommissionslager nicht gefunden' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CommissionStockNotFound As String
        Get
            Return _msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CommissionStockNotFound
        End Get
        Set
            ' No Nothing check. Nothing is stored and later returned unchanged.
            _msg_Interface_CustomerIndividual_0004391_DORRAFEN_DocumentBill_CommissionStockNotFound = Value
        End Set
    End Property
#End Region
#End Region
#End Region

#Region "Ticket [0037177] - Sysafen Schweiz > Kundenanlage per Import"
    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Info zur Auswahl der Abgleich-Datei' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Info zur Auswahl der Abgleich-Datei' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_ImportFileSelection As Text
        Get
            ' The setter drops Nothing, so this can return Nothing only if the field starts
            ' out as Nothing. After the first non-Nothing assignment it always returns an
            ' object.
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_ImportFileSelection
        End Get
        Set
            ' A Nothing assignment is ignored and the current Text object stays in place. A
            ' property grid reset or a load that supplies no value therefore cannot clear this
            ' caption. Only a non-Nothing object replaces it.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_ImportFileSelection = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefon-Type-Auswahl' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefon-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_PhoneType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_PhoneType
        End Get
        Set
            ' Same rule as the file-selection caption: Nothing is skipped and the previous
            ' caption survives.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_PhoneType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefax-Type-Auswahl' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefax-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_FaxType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_FaxType
        End Get
        Set
            ' Nothing is skipped, so the fax-type caption keeps its last non-Nothing value.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_FaxType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - E-Mail-Type-Auswahl' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - E-Mail-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_MailType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_MailType
        End Get
        Set
            ' Nothing is skipped here as well. To blank the mail-type caption, assign a Text
            ' object with empty content rather than Nothing.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_MailType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Internet-Type-Auswahl' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Internet-Type-Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_InternetType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_InternetType
        End Get
        Set
            ' Nothing is skipped, so the internet-type caption keeps its last non-Nothing
            ' value.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_InternetType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefon-Type-Auswahl für Ansprechpartner' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefon-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpPhoneType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpPhoneType
        End Get
        Set
            ' The contact-person captions follow the same guard as the customer captions
            ' above. Changing one group without the other would make them behave differently
            ' on Nothing.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpPhoneType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefax-Type-Auswahl für Ansprechpartner' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Telefax-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpFaxType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpFaxType
        End Get
        Set
            ' Nothing is skipped, so the contact-person fax caption keeps its previous value.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpFaxType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - E-Mail-Type-Auswahl für Ansprechpartner' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - E-Mail-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpMailType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpMailType
        End Get
        Set
            ' Nothing is skipped, so the contact-person mail caption keeps its previous value.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpMailType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Handy-Type-Auswahl für Ansprechpartner' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Handy-Type-Auswahl für Ansprechpartner' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpHandyType As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpHandyType
        End Get
        Set
            ' Nothing is skipped, so the contact-person mobile caption keeps its previous
            ' value.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Customer_CpHandyType = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_1Normal As String
        Get
            ' The LabelHeadline properties read from members ending in _Private instead of the
            ' underscore fields the other properties use. Renaming either side breaks the
            ' pairing.
            Return LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_1Normal_Private
        End Get
        Set
            ' This property has no DesignerSerializationVisibility attribute, so the default
            ' Visible applies and the string value itself is serialized. There is no Nothing
            ' check.
            LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_3ToolTipNormal As String
        Get
            ' The tooltip text is a separate member from the headline text. Setting one leaves
            ' the other as it was.
            Return LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_3ToolTipNormal_Private
        End Get
        Set
            LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Customer_Import_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Info zur Auswahl der Abgleich-Datei' ein.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Grüter - Info zur Auswahl der Abgleich-Datei' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0037177_Fenvovia_Document_ImportFileSelection As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Document_ImportFileSelection
        End Get
        Set
            ' The document import caption uses the same Nothing guard as the customer import
            ' caption. It is still a separate field, so editing one leaves the other
            ' unchanged.
            If Value IsNot Nothing Then
                _lbl_Interface_CustomerIndividual_0037177_Fenvovia_Document_ImportFileSelection = Value
            End If
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_1Normal As String
        Get
            ' The document headline has the same description as the customer headline but
            ' reads a different _Private member, so the two are independent.
            Return LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_1Normal_Private
        End Get
        Set
            LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia"),
     Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Grüter - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_3ToolTipNormal As String
        Get
            ' Separate from the customer tooltip despite the identical description in the
            ' grid.
            Return LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_3ToolTipNormal_Private
        End Get
        Set
            ' Stored without a Nothing check, like the other LabelHeadline setters.
            LabelHeadline_Interface_CustomerIndividual_0037177_Fenvovia_Document_Import_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "Ticket [0037370] - Offene Postiton-Überwachung"
    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Bestand-Art' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Bestand-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_StockType As Text
        Get
            ' The Workflow_User Category groups all dashboard captions together in the
            ' property grid.
            Return _lbl_Workflow_User_Dashboard_StockType
        End Get
        Set
            ' No Nothing check on the dashboard captions. Assigning Nothing clears the field.
            _lbl_Workflow_User_Dashboard_StockType = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige-Art' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DisplayType As Text
        Get
            Return _lbl_Workflow_User_Dashboard_DisplayType
        End Get
        Set
            _lbl_Workflow_User_Dashboard_DisplayType = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Überschrift' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_BackgroundColor_Headline As Text
        Get
            Return _lbl_Workflow_User_Dashboard_BackgroundColor_Headline
        End Get
        Set
            ' Headline caption for the colour section. The colours themselves are not stored
            ' in this class.
            _lbl_Workflow_User_Dashboard_BackgroundColor_Headline = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige - Nachlauf (Tage)' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige - Nachlauf (Tage)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Backlash As Text
        Get
            ' Caption for the day count only. No number of days is stored or range-checked
            ' here.
            Return _lbl_Workflow_User_Dashboard_Backlash
        End Get
        Set
            _lbl_Workflow_User_Dashboard_Backlash = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige - Vorlauf (Tage)' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige - Vorlauf (Tage)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Leader As Text
        Get
            ' Caption for the day count only. No number of days is stored or range-checked
            ' here.
            Return _lbl_Workflow_User_Dashboard_Leader
        End Get
        Set
            _lbl_Workflow_User_Dashboard_Leader = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Aktuell' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Aktuell' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Color_Current As Text
        Get
            ' The three colour captions (current, backlash, leader) are independent fields.
            ' Each holds label text, not a colour value.
            Return _lbl_Workflow_User_Dashboard_Color_Current
        End Get
        Set
            _lbl_Workflow_User_Dashboard_Color_Current = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Nachlauf' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Nachlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Color_Backlash As Text
        Get
            ' The colour caption for backlash is separate from the day-count caption of the
            ' same name above.
            Return _lbl_Workflow_User_Dashboard_Color_Backlash
        End Get
        Set
            _lbl_Workflow_User_Dashboard_Color_Backlash = Value
        End Set
    End Property

    ''' <summary>
    '''  Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Vorlauf' ein.
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Vorlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Color_Leader As Text
        Get
            ' The colour caption for leader is separate from the day-count caption of the same
            ' name above.
            Return _lbl_Workflow_User_Dashboard_Color_Leader
        End Get
        Set
            _lbl_Workflow_User_Dashboard_Color_Leader = Value
        End Set
    End Property
#End Region

End Class
