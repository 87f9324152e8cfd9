Partial Public Class LanguageOptions
Implements iLanguage_KanBan

#Region "Hauptvereinbarung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - 50% sofort - 50% 6 Monate' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - 50% sofort - 50% 6 Monate' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_MainAgreementBillingModeOneTime_PayPart As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Sperr-Info - Weitere - Provision - Stop' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Sperr-Info - Weitere - Provision - Stop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_LockInfoProvision_Stop As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Sperr-Info - Weitere - Provision - Storno' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Sperr-Info - Weitere - Provision - Storno' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_LockInfoProvision_Storno As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag aktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag aktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_Green As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - rot - Vertrag beendet' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - rot - Vertrag beendet' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_Red As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - gelb - Vertrag zukünftig' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - gelb - Vertrag zukünftig' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_Yellow As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - orange - Vertrag gesperrt' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - orange - Vertrag gesperrt' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_Orange As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag inaktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag inaktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_None As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag inaktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - grün - Vertrag inaktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_Black As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - lila - inaktive Verträge mit Sendelauf' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Vertrag - Status - lila - inaktive Verträge mit Sendelauf' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Agreement_Status_purple As Text

#Region "ListView_MainAgreementCsInternetConstructedBy"
    ''' <summary>
    ''' Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Seitenerstellung durch' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Seitenerstellung durch' an.")>
    Overridable Property ListView_MainAgreementCsInternetConstructedBy_1Normal As String
        Get
            Return ListView_MainAgreementCsInternetConstructedBy_1Normal_Private
        End Get
        Set(value As String)
            ListView_MainAgreementCsInternetConstructedBy_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Seitenerstellung durch' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Seitenerstellung durch' an.")>
    Overridable Property ListView_MainAgreementCsInternetConstructedBy_3ToolTipNormal As String
        Get
            Return ListView_MainAgreementCsInternetConstructedBy_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ListView_MainAgreementCsInternetConstructedBy_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "ListView_MainAgreementCsInternetTemplate"
    ''' <summary>
    ''' Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Vorlage' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Vorlage' an.")>
    Overridable Property ListView_MainAgreementCsInternetTemplate_1Normal As String
        Get
            Return ListView_MainAgreementCsInternetTemplate_1Normal_Private
        End Get
        Set(value As String)
            ListView_MainAgreementCsInternetTemplate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Vorlage' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Vertrag - CS-CsInternetinfo - Vorlage' an.")>
    Overridable Property ListView_MainAgreementCsInternetTemplate_3ToolTipNormal As String
        Get
            Return ListView_MainAgreementCsInternetTemplate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ListView_MainAgreementCsInternetTemplate_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "MainAgreementCustomerData_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Kunde' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Kunde' an.")>
    Overridable Property ListViewHeadline_MainAgreementCustomer_1Normal As String
        Get
            Return ListViewHeadline_MainAgreementCustomer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreementCustomer_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreementCollectiveBilling_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Sammelrechnung' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Sammelrechnung' an.")>
    Overridable Property ListViewHeadline_MainAgreementCollectiveBilling_1Normal As String
        Get
            Return ListViewHeadline_MainAgreementCollectiveBilling_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreementCollectiveBilling_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreementCollectiveBilling_Customer_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Kunde der Sammelrechnung' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Kunde der Sammelrechnung' an.")>
    Overridable Property ListViewHeadline_MainAgreementCollectiveBillingCustomer_1Normal As String
        Get
            Return ListViewHeadline_MainAgreementCollectiveBillingCustomer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreementCollectiveBillingCustomer_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreementCollectiveBilling_Agreement_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Vertrag der Sammelrechnung' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - VertragsDaten Vertrag der Sammelrechnung' an.")>
    Overridable Property ListViewHeadline_MainAgreementCollectiveBillingAgreement_1Normal As String
        Get
            Return ListViewHeadline_MainAgreementCollectiveBillingAgreement_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreementCollectiveBillingAgreement_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_Customer_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Kunde' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Kunde' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionCustomer_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionCustomer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionCustomer_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleNumber_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Nummer' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Nummer' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleNumber_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleNumber_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleNumber(ArticleOfDistributor)_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Nummer des Lieferanten' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Nummer des Lieferanten' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionDistributorArticleNumber_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionDistributorArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionDistributorArticleNumber_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleCode_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Code' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Code' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleCode_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleCode_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_MatchCode_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Matchcode' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Matchcode' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionMatchCode_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionMatchCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionMatchCode_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleDescription_1_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 1' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 1' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleDescription1_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleDescription1_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleDescription1_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleDescription_2_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 2' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 2' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleDescription2_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleDescription2_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleDescription2_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleDescription_3_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 3' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 3' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleDescription3_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleDescription3_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleDescription3_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleDescription_4_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 4' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 4' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleDescription4_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleDescription4_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleDescription4_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_ArticleDescription_5_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 5' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Artikel-Bezeichnung 5' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionArticleDescription5_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionArticleDescription5_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionArticleDescription5_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_Distributor_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Lieferant' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Lieferant' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionDistributor_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionDistributor_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionDistributor_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_QuantityUnit_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Mengeneinheit' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Mengeneinheit' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionQuantityUnit_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionQuantityUnit_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionQuantityUnit_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_MaterialGroup_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Warengruppe' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Warengruppe' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionMaterialGroup_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionMaterialGroup_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionMaterialGroup_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_Count_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Menge' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Menge' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionLot_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionLot_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionLot_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_QuantityDefinition_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Mengen-Definition' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Mengen-Definition' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionQuantityDefinition_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionQuantityDefinition_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionQuantityDefinition_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_Price_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Preis' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Preis' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionPrice_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionPrice_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionPrice_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_Sum_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Summe' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Summe' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionSum_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionSum_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_AllowancePercent_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Rabatt' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Rabatt' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionAllowancePercent_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionAllowancePercent_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionAllowancePercent_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_AllowanceSum_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Rabatt-Summe' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Rabatt-Summe' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionAllowanceSum_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionAllowanceSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionAllowanceSum_1Normal_Private = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Positionen - Zuschlag (%)' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Positionen - Zuschlag (%)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Main_Agreement_Position_AdditionPercent() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Positionen - Zuschlag-Summe' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Positionen - Zuschlag-Summe' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Main_Agreement_Position_AdditionSum() As String

#Region "MainAgreement_Position_NetSum_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Netto-Summe' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Netto-Summe' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionNetSum_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionNetSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionNetSum_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_CollectiveBillingCustomer_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Kunde des Vertrages' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Kunde des Vertrages' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionCollectiveBillingCustomer_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionCollectiveBillingCustomer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionCollectiveBillingCustomer_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_CollectiveBillingAgreement_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Vertragname' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Vertragname' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionCollectiveBillingAgreement_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionCollectiveBillingAgreement_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionCollectiveBillingAgreement_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_CollectiveBillingStartDate_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Startdatum des Vertrages' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Startdatum des Vertrages' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionCollectiveBillingStartDate_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionCollectiveBillingStartDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionCollectiveBillingStartDate_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "MainAgreement_Position_CollectiveBillingEndDate_ListViewHeadline"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Enddatum des Vertrages' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Enddatum des Vertrages' an.")>
    Overridable Property ListViewHeadline_MainAgreement_PositionCollectiveBillingEndDate_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_PositionCollectiveBillingEndDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_PositionCollectiveBillingEndDate_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetDomainDomainName_1Normal"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Vertragname' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Positionen - Vertragname' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetDomainDomainName_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetDomainDomainName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetDomainDomainName_1Normal_Private = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Vertrag - Internet - E-Mail - Maximale Postfachgröße in GB' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Vertrag - Internet - E-Mail - Maximale Postfachgröße in GB' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Main_Agreement_InternetInfo_EMail_MailboxSizeMax() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Vertrag - Internet - E-Mail - Aktuelle Postfachgröße in GB' ein.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Vertrag - Internet - E-Mail - Aktuelle Postfachgröße in GB' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Main_Agreement_InternetInfo_EMail_MailboxSizeCurrent() As String

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailPassword_1Normal"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Passwort' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Passwort' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailPassword_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailPassword_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailPassword_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailAddress_1Normal"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Adresse' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Adresse' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailAddress_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailAddress_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailServer_1Normal"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Server' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Server' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailServer_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailServer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailServer_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailPickUpType_1Normal_Private"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Empfangsart' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Empfangsart' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailPickUpType_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailPickUpType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailPickUpType_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailForwardingAddress_1Normal_Private"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Weiterleitungs-Adresse' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail Weiterleitungs-Adresse' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailForwardingAddress_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailForwardingAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailForwardingAddress_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetEMail_EMailCatchAll_1Normal_Private"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail CatchAll' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - E-Mail - E-Mail CatchAll' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetEMail_EMailCatchAll_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetEMail_EMailCatchAll_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetEMail_EMailCatchAll_1Normal_Private = value
        End Set
    End Property
#End Region

#Region "ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainName_1Normal"
    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-Domain - Sub-Domain Name' an.
    ''' </summary>
    <ComponentModel.Category("Main_Agreement"), ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-Domain - Sub-Domain Name' an.")>
    Overridable Property ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainName_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainName_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainName_1Normal_Private = value
        End Set
    End Property
#End Region

#End Region

End Class
