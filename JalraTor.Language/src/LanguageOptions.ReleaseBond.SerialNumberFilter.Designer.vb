Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow"

#Region "ReleaseBond"

#Region "CostantConstantShowBonds"

    Private _msg_ReleaseBond_Constant_ShowBonds_VariantRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Varianten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #VariantRecords# für Anzahl der Verknüpfungen in Varianten"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_VariantRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_VariantRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_VariantRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_LicenceRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Lizenzdaten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #Lizenzdaten# für Anzahl der Verknüpfungen in Lizenzdaten"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_LicenceRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_LicenceRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_LicenceRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_CustomerRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Kunden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #CustomerRecords# für Anzahl der Verknüpfungen in Kunden"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_CustomerRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_CustomerRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_CustomerRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_CustomerDistributorInfoRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Kunden-Lieferanteninfo' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #CustomerDistributorInfoRecords# für Anzahl der Verknüpfungen in Kunden-Lieferanteninfo"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_CustomerDistributorInfoRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_CustomerDistributorInfoRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_CustomerDistributorInfoRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_CustomerAgentInfoRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Kunden-Vertreterinfo' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #CustomerAgentInfoRecords# für Anzahl der Verknüpfungen in Kunden-Vertreterinfo"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_CustomerAgentInfoRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_CustomerAgentInfoRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_CustomerAgentInfoRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_CustomerAssociationInfoRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Kunden-Verbandinfo' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #CustomerAssociationInfoRecords# für Anzahl der Verknüpfungen in Kunden-Verbandinfo"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_CustomerAssociationInfoRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_CustomerAssociationInfoRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_CustomerAssociationInfoRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_DistributorRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Lieferanten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #DistributorRecords# für Anzahl der Verknüpfungen in Lieferanten"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_DistributorRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_DistributorRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_DistributorRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_AgentRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Vertreter' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #AgentRecords# für Anzahl der Verknüpfungen in Vertreter"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_AgentRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_AgentRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_AgentRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_AssociationRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Verbände' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #AssociationRecords# für Anzahl der Verknüpfungen in Verbände"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_AssociationRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_AssociationRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_AssociationRecords = value
        End Set
    End Property


    Private _msg_ReleaseBond_Constant_ShowBonds_ProducerRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Hersteller' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ProducerRecords# für Anzahl der Verknüpfungen in Hersteller"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_ProducerRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_ProducerRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_ProducerRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_ObjectRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Objekt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ObjectRecords# für Anzahl der Verknüpfungen in Objekt"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_ObjectRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_ObjectRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_ObjectRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_UserRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Mitarbeiter' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #UserRecords# für Anzahl der Verknüpfungen in Mitarbeiter"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_UserRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_UserRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_UserRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_ArticleRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Artikel' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ArticleRecords# für Anzahl der Verknüpfungen in Artikel"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_ArticleRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_ArticleRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_ArticleRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_EventRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Ereignis' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #EventRecords# für Anzahl der Verknüpfungen in Ereignisse"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_EventRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_EventRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_EventRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_EventTemplateRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Ereignis-Vorlage' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #EventTemplateRecords# für Anzahl der Verknüpfungen in Ereignis-Vorlagen"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_EventTemplateRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_EventTemplateRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_EventTemplateRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_CalendarRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Kalender-Termine' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #CalendarRecords# für Anzahl der Verknüpfungen in Kalender-Termine"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_CalendarRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_CalendarRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_CalendarRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_ReminderRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Wiedervorlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ReminderRecords# für Anzahl der Verknüpfungen in Wiedervorlagen"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_ReminderRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_ReminderRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_ReminderRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_DocumentCommercialAgencyRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu HV-Belege' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #DocumentCommercialAgencyRecords# für Anzahl der Verknüpfungen in HV-Beleg"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_DocumentCommercialAgencyRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_DocumentCommercialAgencyRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_DocumentCommercialAgencyRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_DocumentBillingRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Faktura-Belege' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #DocumentBillingRecords# für Anzahl der Verknüpfungen in Faktura-Belege"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_DocumentBillingRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_DocumentBillingRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_DocumentBillingRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_DocumentBookingRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Bestell-Belege' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #DocumentBookingRecords# für Anzahl der Verknüpfungen in Bestell-Belege"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_DocumentBookingRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_DocumentBookingRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_DocumentBookingRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_InwardGoodsMovementRecords As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Warenzugänge' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #InwardGoodsMovementRecords# für Anzahl der Verknüpfungen in Warenzugänge"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_InwardGoodsMovementRecords() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_InwardGoodsMovementRecords
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_InwardGoodsMovementRecords = value
        End Set
    End Property

    Private _msg_ReleaseBond_Constant_ShowBonds_End As String
    <System.ComponentModel.Category("ReleaseBond"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Ende' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_End() As String
        Get
            Return _msg_ReleaseBond_Constant_ShowBonds_End
        End Get
        Set(value As String)
            _msg_ReleaseBond_Constant_ShowBonds_End = value
        End Set
    End Property

#End Region


#End Region

#End Region

#Region "SerialNumberFilter"

    Private _btn_SerialNumberFilter As TextType
    <System.ComponentModel.Category("SerialNumberFilter"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Vorabfilter - Filter anwenden' ein."),
 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SerialNumberFilter() As TextType
        Get
            Return _btn_SerialNumberFilter
        End Get
        Set(value As TextType)
            _btn_SerialNumberFilter = value
        End Set
    End Property

    Private _btn_SerialNumberFilterNone As TextType
    <System.ComponentModel.Category("SerialNumberFilter"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Seriennummer-Vorabfilter - Kein Filter' ein."),
 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SerialNumberFilterNone() As TextType
        Get
            Return _btn_SerialNumberFilterNone
        End Get
        Set(value As TextType)
            _btn_SerialNumberFilterNone = value
        End Set
    End Property

    Private _lbl_SerialNumberFilter_Headline As Text
    <System.ComponentModel.Category("SerialNumberFilter"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Seriennummer-Vorabfilter - Überschrift' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SerialNumberFilter_Headline() As Text
        Get
            Return _lbl_SerialNumberFilter_Headline
        End Get
        Set(value As Text)
            _lbl_SerialNumberFilter_Headline = value
        End Set
    End Property


    Private _lbl_SerialNumberFilter_Filter As Text
    <System.ComponentModel.Category("SerialNumberFilter"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Seriennummer-Vorabfilter - Filter' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SerialNumberFilter_Filter() As Text
        Get
            Return _lbl_SerialNumberFilter_Filter
        End Get
        Set(value As Text)
            _lbl_SerialNumberFilter_Filter = value
        End Set
    End Property

    Private _txt_SerialNumberFilter_Filter As Text
    <System.ComponentModel.Category("SerialNumberFilter"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Seriennummer-Vorabfilter - Filter' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SerialNumberFilter_Filter() As Text
        Get
            Return _txt_SerialNumberFilter_Filter
        End Get
        Set(value As Text)
            _txt_SerialNumberFilter_Filter = value
        End Set
    End Property

#End Region

#Region "Workflow_Program_CustomerPortal"

    Private _btn_Workflow_Program_CustomerPortal As TextType
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow - Programm - Kundenportal' ein."),
 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Workflow_Program_CustomerPortal() As TextType
        Get
            Return _btn_Workflow_Program_CustomerPortal
        End Get
        Set(value As TextType)
            _btn_Workflow_Program_CustomerPortal = value
        End Set
    End Property

    Private _lbl_Workflow_Program_CustomerPortal_Headline As Text
    <System.ComponentModel.Category("Workflow_Program_CustomerPortal"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Kundenportal - Überschrift' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_CustomerPortal_Headline() As Text
        Get
            Return _lbl_Workflow_Program_CustomerPortal_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_CustomerPortal_Headline = value
        End Set
    End Property

#End Region

#Region "Workflow_Program"


    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_Headline As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Überschrift' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Headline() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_Headline = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementTermination As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Vertragskündigung' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementTermination() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementTermination
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementTermination = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Vertragsabschluss' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation_Info As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Vertragsabschluss - Info - nach Startdatum' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation_Info() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation_Info
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation_Info = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_Delay As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Verzögerung (Tage)' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Delay() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_Delay
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_Delay = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_Priority As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Priorität' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Priority() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_Priority
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_Priority = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_EventType As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Ereignis-Art' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_EventType() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_EventType
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_EventType = value
        End Set
    End Property

    Private _lbl_Workflow_Program_DefaultAutoReminderInlay_EventTitle As Text
    <System.ComponentModel.Category("Workflow_Program"),
System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Ereignis-Titel' ein."),
System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_EventTitle() As Text
        Get
            Return _lbl_Workflow_Program_DefaultAutoReminderInlay_EventTitle
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_DefaultAutoReminderInlay_EventTitle = value
        End Set
    End Property

#End Region

End Class
