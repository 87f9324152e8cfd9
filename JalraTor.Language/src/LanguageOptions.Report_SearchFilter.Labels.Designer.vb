Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements iLanguage_KanBan

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Firmen-Bezeichnung 2' ein.")>
    Public Property Label_Report_SearchFilterCompany2_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCompany2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCompany2_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Firmen-Bezeichnung 3' ein.")>
    Public Property Label_Report_SearchFilterCompany3_1Normal() As String
        Get
            Return Label_Report_SearchFilterCompany3_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCompany3_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Firmen-Bezeichnung 3' ein.")>
    Public Property Label_Report_SearchFilterCompany3_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCompany3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCompany3_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter PLZ' ein.")>
    Public Property Label_Report_SearchFilterPostCode_1Normal() As String
        Get
            Return Label_Report_SearchFilterPostCode_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterPostCode_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter PLZ' ein.")>
    Public Property Label_Report_SearchFilterPostCode_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterPostCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterPostCode_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Ort' ein.")>
    Public Property Label_Report_SearchFilterCity_1Normal() As String
        Get
            Return Label_Report_SearchFilterCity_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCity_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Ort' ein.")>
    Public Property Label_Report_SearchFilterCity_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCity_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCity_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Ort-Teil' ein.")>
    Public Property Label_Report_SearchFilterDistrict_1Normal() As String
        Get
            Return Label_Report_SearchFilterDistrict_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterDistrict_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Ort-Teil' ein.")>
    Public Property Label_Report_SearchFilterDistrict_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterDistrict_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterDistrict_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Strasse' ein.")>
    Public Property Label_Report_SearchFilterStreet_1Normal() As String
        Get
            Return Label_Report_SearchFilterStreet_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterStreet_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Strasse' ein.")>
    Public Property Label_Report_SearchFilterStreet_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterStreet_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterStreet_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Erreichbarkeit' ein.")>
    Public Property Label_Report_SearchFilterAvialability_1Normal() As String
        Get
            Return Label_Report_SearchFilterAvialability_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterAvialability_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Erreichbarkeit' ein.")>
    Public Property Label_Report_SearchFilterAvialability_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterAvialability_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterAvialability_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kommunikation-Anschluss' ein.")>
    Public Property Label_Report_SearchFilterCommunicationHookup_1Normal() As String
        Get
            Return Label_Report_SearchFilterCommunicationHookup_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCommunicationHookup_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kommunikation-Anschluss' ein.")>
    Public Property Label_Report_SearchFilterCommunicationHookup_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCommunicationHookup_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCommunicationHookup_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kommunikation-Beschreibung' ein.")>
    Public Property Label_Report_SearchFilterCommunicationDescription_1Normal() As String
        Get
            Return Label_Report_SearchFilterCommunicationDescription_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCommunicationDescription_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kommunikation-Beschreibung' ein.")>
    Public Property Label_Report_SearchFilterCommunicationDescription_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterCommunicationDescription_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCommunicationDescription_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Matchcode' ein.")>
    Public Property Label_Report_SearchFilterArticleMatchCode_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleMatchCode_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleMatchCode_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Matchcode' ein.")>
    Public Property Label_Report_SearchFilterArticleMatchCode_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleMatchCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleMatchCode_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-ID' ein.")>
    Public Property Label_Report_SearchFilterArticleIdKey_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleIdKey_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleIdKey_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-ID' ein.")>
    Public Property Label_Report_SearchFilterArticleIdKey_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleIdKey_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleIdKey_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Bezeichnung 1' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription1_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription1_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription1_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Bezeichnung 1' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription1_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription1_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Bezeichnung 2' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription2_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription2_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription2_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Bezeichnung 2' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription2_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription2_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Bezeichnung 3' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription3_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription3_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription3_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Bezeichnung 4' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription3_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription3_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Bezeichnung 4' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription4_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription4_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription4_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Bezeichnung 5' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription4_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription4_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Bezeichnung 5' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription5_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription5_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription5_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Bezeichnung 3' ein.")>
    Public Property Label_Report_SearchFilterArticleDescription5_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleDescription5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleDescription5_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel-Nummer' ein.")>
    Public Property Label_Report_SearchFilterArticleNumber_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleNumber_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel-Nummer' ein.")>
    Public Property Label_Report_SearchFilterArticleNumber_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Lieferant Artikel-Nummer' ein.")>
    Public Property Label_Report_SearchFilterDistributorArticleNumber_1Normal() As String
        Get
            Return Label_Report_SearchFilterDistributorArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterDistributorArticleNumber_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Lieferant Artikel-Nummer' ein.")>
    Public Property Label_Report_SearchFilterDistributorArticleNumber_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterDistributorArticleNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterDistributorArticleNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel Strich-Code' ein.")>
    Public Property Label_Report_SearchFilterArticleCode_1Normal() As String
        Get
            Return Label_Report_SearchFilterArticleCode_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleCode_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel Strich-Code' ein.")>
    Public Property Label_Report_SearchFilterArticleCode_3ToolTipNormal() As String
        Get
            Return Label_Report_SearchFilterArticleCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterArticleCode_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report - Markierungen hinzufügen' an.")>
    Public Property ListViewItem_ReportSearch_SetMarking_1Normal() As String
        Get
            Return ListViewItem_ReportSearch_SetMarking_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_ReportSearch_SetMarking_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report - Markierungen hinzufügen' an.")>
    Public Property ListViewItem_ReportSearch_SetMarkingDescription_1Normal() As String
        Get
            Return ListViewItem_ReportSearch_SetMarkingDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_ReportSearch_SetMarkingDescription_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report - Markierungen entfernen' an.")>
    Public Property ListViewItem_ReportSearch_RemoveMarking_1Normal() As String
        Get
            Return ListViewItem_ReportSearch_RemoveMarking_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_ReportSearch_RemoveMarking_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Report - Markierungen entfernen' an.")>
    Public Property ListViewItem_ReportSearch_RemoveMarkingDescription_1Normal() As String
        Get
            Return ListViewItem_ReportSearch_RemoveMarkingDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_ReportSearch_RemoveMarkingDescription_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_MatchCode() As Text
        Get
            Return _txt_Report_SearchFilter_MatchCode
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_MatchCode = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Haupt-ID' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_IdKey() As Text
        Get
            Return _txt_Report_SearchFilter_IdKey
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_IdKey = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Titel' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Title() As Text
        Get
            Return _txt_Report_SearchFilter_Title
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Title = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Vorname' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_FirstName() As Text
        Get
            Return _txt_Report_SearchFilter_FirstName
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_FirstName = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Nachname' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_LastName() As Text
        Get
            Return _txt_Report_SearchFilter_LastName
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_LastName = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Firmen-Bezeichnung 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Company1() As Text
        Get
            Return _txt_Report_SearchFilter_Company1
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Company1 = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Firmen-Bezeichnung 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Company2() As Text
        Get
            Return _txt_Report_SearchFilter_Company2
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Company2 = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Firmen-Bezeichnung 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Company3() As Text
        Get
            Return _txt_Report_SearchFilter_Company3
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Company3 = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter PLZ' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_PostCode() As Text
        Get
            Return _txt_Report_SearchFilter_PostCode
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_PostCode = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Ort' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_City() As Text
        Get
            Return _txt_Report_SearchFilter_City
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_City = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Ortsteil' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_District() As Text
        Get
            Return _txt_Report_SearchFilter_District
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_District = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Straße' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Street() As Text
        Get
            Return _txt_Report_SearchFilter_Street
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Street = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Erreichbarkeit' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Avialability() As Text
        Get
            Return _txt_Report_SearchFilter_Avialability
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Avialability = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kommunikation-Anschluss' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Communication_Hookup() As Text
        Get
            Return _txt_Report_SearchFilter_Communication_Hookup
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Communication_Hookup = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kommunikation-Beschreibung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Communication_Description() As Text
        Get
            Return _txt_Report_SearchFilter_Communication_Description
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Communication_Description = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-MatchCode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Article_MatchCode() As Text
        Get
            Return _txt_Report_SearchFilter_Article_MatchCode
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Article_MatchCode = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-ID' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Article_IdKey() As Text
        Get
            Return _txt_Report_SearchFilter_Article_IdKey
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Article_IdKey = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Beschreibung 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Property txt_Report_SearchFilter_Article_Description1() As Text
        Get
            Return _txt_Report_SearchFilter_Article_Description1
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _txt_Report_SearchFilter_Article_Description1 = value
        End Set
    End Property

End Class
