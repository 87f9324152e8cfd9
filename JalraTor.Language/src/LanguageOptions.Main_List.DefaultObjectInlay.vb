Imports System.ComponentModel

''' <summary>
''' Die Sprach-Klasse
''' </summary>
''' <remarks></remarks>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties - Erweiterungen der Sprach-Tabelle für 'Report_SearchFilter_SalesVolume' (Hauptliste)"

    ''' <summary>
    ''' Text für CheckBox für 'Suche - Filter - Umsatz - Zeitraum' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Report_SearchFilter_SalesVolume"),
    Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Umsatz - Zeitraum' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_SalesVolume_Period As Text
        Get
            ' Content serialization makes the designer write the members of the object this
            ' getter returns instead of assigning a new one. Generated code therefore reads
            ' this property first and needs a non-null instance here.
            Return Me._chk_Search_Filter_SalesVolume_Period
        End Get
        Set(value As Text)
            ' This setter stores Nothing as given, unlike the Workflow_Program entries further
            ' down. After such an assignment, readers of this CheckBox caption get Nothing.
            Me._chk_Search_Filter_SalesVolume_Period = value
        End Set
    End Property

    ''' <summary>
    ''' RadioButton für 'Suche - Filter - Umsatz - Summenauswahl - Netto' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Report_SearchFilter_SalesVolume"),
    Description("Hier geben Sie die Beschriftung der Auswahl-Box für 'Suche - Filter - Umsatz - Summenauswahl - Netto' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Search_Filter_SalesVolume_SumType_Net As Text
        Get
            Return Me._rad_Search_Filter_SalesVolume_SumType_Net
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing. The same holds for the other SumType
            ' captions in this region.
            Me._rad_Search_Filter_SalesVolume_SumType_Net = value
        End Set
    End Property

    ''' <summary>
    ''' RadioButton für 'Suche - Filter - Umsatz - Summenauswahl - Summe' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Report_SearchFilter_SalesVolume"),
    Description("Hier geben Sie die Beschriftung der Auswahl-Box für 'Suche - Filter - Umsatz - Summenauswahl - Summe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Search_Filter_SalesVolume_SumType_Sum As Text
        Get
            Return Me._rad_Search_Filter_SalesVolume_SumType_Sum
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing.
            Me._rad_Search_Filter_SalesVolume_SumType_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' RadioButton für 'Suche - Filter - Umsatz - Summenauswahl - Rohertrag' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Report_SearchFilter_SalesVolume"),
    Description("Hier geben Sie die Beschriftung der Auswahl-Box für 'Suche - Filter - Umsatz - Summenauswahl - Rohertrag' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Search_Filter_SalesVolume_SumType_GrossProfit As Text
        Get
            Return Me._rad_Search_Filter_SalesVolume_SumType_GrossProfit
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing.
            Me._rad_Search_Filter_SalesVolume_SumType_GrossProfit = value
        End Set
    End Property

#End Region

#Region "Peoperties - Erweiterungen der Sprach-Tabelle für 'Main_List' (Hauptliste)"

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Kundenlistung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Kundenlistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Main_Headline_Register As Text
        Get
            Return Me._lbl_Main_List_Main_Headline_Register
        End Get
        Set(value As Text)
            ' The Register headline has its own backing field, separate from
            ' lbl_Main_List_Main_Headline. Changing one does not affect the other.
            Me._lbl_Main_List_Main_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Artikellistung - Überschrift der Artikel' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikellistung - Überschrift der Artikel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Article_Headline As Text
        Get
            Return Me._lbl_Main_List_Article_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Article_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Artikellistung (Kommissionslager) - Überschrift der Artikel' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikellistung (Kommissionslager) - Überschrift der Artikel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_ArticleCommission_Headline As Text
        Get
            Return Me._lbl_Main_List_ArticleCommission_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_ArticleCommission_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Selektion' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Selektion' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Headline_Selection As Text
        Get
            Return Me._lbl_Main_List_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Status-Anzeige 'Haupt - Suche Daten definieren' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Bearbeitungsstatus Suche Daten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_Search As Text
        Get
            ' Each status caption has its own backing field. Assigning one status text leaves
            ' the others unchanged.
            Return Me._lbl_Main_List_Status_Search
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing. A status display reading this property then
            ' gets Nothing.
            Me._lbl_Main_List_Status_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Status-Anzeige 'Haupt - Daten auswählen' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Bearbeitungsstatus Auswahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_Select As Text
        Get
            Return Me._lbl_Main_List_Status_Select
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Status_Select = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Status-Anzeige 'Haupt - Operation im Hintergrund' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Bearbeitungsstatus Suche Daten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_Calculate As Text
        Get
            Return Me._lbl_Main_List_Status_Calculate
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Status_Calculate = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Status-Anzeige 'Haupt - Berechnete Summen anzeigen' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Bearbeitungsstatus Suche Daten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_ShowSumAtAll As Text
        Get
            Return Me._lbl_Main_List_Status_ShowSumAtAll
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Status_ShowSumAtAll = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Status-Anzeige 'Haupt - Daten gruppieren' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Bearbeitungsstatus Suche Daten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_AddRangeToList As Text
        Get
            Return Me._lbl_Main_List_Status_AddRangeToList
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Status_AddRangeToList = value
        End Set
    End Property


    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Kunden' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Kunden' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Main_Headline As Text
        Get
            ' This headline is stored separately from lbl_Main_List_Main_Headline_Register,
            ' even though both belong to the customer listing.
            Return Me._lbl_Main_List_Main_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Main_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Belege' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Belege' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Document_Headline As Text
        Get
            Return Me._lbl_Main_List_Document_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Document_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Beleg-Positionen' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Beleg-Positionen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_DocumentPosition_Headline As Text
        Get
            Return Me._lbl_Main_List_DocumentPosition_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_DocumentPosition_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Ereignisse' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Ereignisse' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Event_Headline As Text
        Get
            Return Me._lbl_Main_List_Event_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Event_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Überschrift der Verträge' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kundenlistung - Überschrift der Verträge' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Agreement_Headline As Text
        Get
            Return Me._lbl_Main_List_Agreement_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_List_Agreement_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Kundenlistung - Filter nach Kunde' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Listung - Filter nach Kunde' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_AdditionalFilter_Customer As Text
        Get
            ' The customer filter and the article filter captions are separate values. Setting
            ' one leaves the other unchanged.
            Return Me._lbl_Main_List_AdditionalFilter_Customer
        End Get
        Set(value As Text)
            ' Stored as given, including Nothing.
            Me._lbl_Main_List_AdditionalFilter_Customer = value
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Haupt - Listung - Filter nach Artikel' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Listung - Filter nach Artikel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_AdditionalFilter_Article As Text
        Get
            Return Me._lbl_Main_List_AdditionalFilter_Article
        End Get
        Set(value As Text)
            Me._lbl_Main_List_AdditionalFilter_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Schaltfläche 'Haupt - Kundenlistung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kundenlistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_List_Main As TextType
        Get
            ' Button captions use TextType while the labels use Text. A label property
            ' therefore cannot be assigned to a button property without a conversion.
            Return Me._btn_Main_List_Main
        End Get
        Set(value As TextType)
            ' Stored as given, including Nothing. No guard applies, unlike the
            ' Workflow_Program labels.
            Me._btn_Main_List_Main = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Schaltfläche 'Haupt - Kundenlistung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kundenlistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_CustomerDiffList_MaterialGroup As TextType
        Get
            ' This shares the same Category and Description as btn_Main_List_Main but has its
            ' own backing field. Setting one button caption leaves the other unchanged.
            Return Me._btn_Main_CustomerDiffList_MaterialGroup
        End Get
        Set(value As TextType)
            Me._btn_Main_CustomerDiffList_MaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Schaltfläche 'Haupt - Kundenlistung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kundenlistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_CustomerDiffList_Distributor As TextType
        Get
            ' This has its own backing field, separate from btn_Main_List_Main and
            ' btn_Main_CustomerDiffList_MaterialGroup.
            Return Me._btn_Main_CustomerDiffList_Distributor
        End Get
        Set(value As TextType)
            Me._btn_Main_CustomerDiffList_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Schaltfläche 'Haupt - Kundenlistung - Aktualisierung der Anzeige' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kundenlistung - Aktualisierung der Anzeige' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_List_Refresh As TextType
        Get
            ' The refresh and cancel buttons each hold their own TextType value. Setting one
            ' leaves the other unchanged.
            Return Me._btn_Main_List_Refresh
        End Get
        Set(value As TextType)
            Me._btn_Main_List_Refresh = value
        End Set
    End Property

    ''' <summary>
    ''' Text für die Schaltfläche 'Haupt - Kundenlistung - Abbruch der Datenzusammenstellung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kundenlistung - Abbruch der Datenzusammenstellung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_List_Cancel As TextType
        Get
            Return Me._btn_Main_List_Cancel
        End Get
        Set(value As TextType)
            Me._btn_Main_List_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Lokalen Text für die Beschriftung des Labels 'Haupt - Kundenlistung - nicht zugeordnete Warengruppe' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Nicht zugeordnete Warengruppe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_NoMaterialGroup As String
        Get
            ' This caption is a plain String, unlike the Text and TextType entries around it.
            ' Every assignment replaces the whole value, and nothing is edited in place
            ' through the getter.
            Return Me._lbl_Main_List_Status_NoMaterialGroup
        End Get
        Set(value As String)
            ' Stored as given, so Nothing or an empty string reaches whatever shows this
            ' status.
            Me._lbl_Main_List_Status_NoMaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Lokalen Text für die Beschriftung des Labels 'Haupt - Kundenlistung - nicht zugeordnete Lieferanten' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Main_List"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Nicht zugeordnete Lieferanten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_List_Status_NoDistributor As String
        Get
            ' This is a plain String like lbl_Main_List_Status_NoMaterialGroup. The two are
            ' kept as separate values, so changing one leaves the other as it was.
            Return Me._lbl_Main_List_Status_NoDistributor
        End Get
        Set(value As String)
            ' Stored as given, including Nothing.
            Me._lbl_Main_List_Status_NoDistributor = value
        End Set
    End Property

#End Region

#Region "Properties - Erweiterungen der Sprach-Tabelle für 'Workflow_Program' (Hauptliste)"

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Adress-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Adress-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectAddressCharacter As Text
        Get
            ' Text must be a reference type for the IsNot test in the setter, so this returns
            ' the stored instance itself. Changing its members changes the caption for every
            ' other reader of this property.
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAddressCharacter
        End Get
        Set(value As Text)
            ' A Nothing value is ignored without an error, so this label keeps whatever
            ' caption it held before. A designer reset or an empty translation source cannot
            ' clear it, and an override that skips this check loses that rule.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAddressCharacter = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Land' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Land' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectState As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectState
        End Get
        Set(value As Text)
            ' Same rule as the other Workflow_Program captions: Nothing is dropped and the
            ' last assigned object stays.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectState = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectLanguage As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectLanguage
        End Get
        Set(value As Text)
            ' Nothing is ignored, so a missing entry in an imported language table cannot
            ' blank this label.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectLanguage = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Objekt-Type' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Objekt-Type' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectMainType As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectMainType
        End Get
        Set(value As Text)
            ' Only non-null values replace the caption. This guard is part of the setter, so
            ' an Overridable override must repeat it to keep the behaviour.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectMainType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - automatisches Anlegen von Adresse' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - automatisches Anlegen von Adresse' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticAddress As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticAddress
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticAddress = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Matchcode bestehend aus' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Matchcode bestehend aus' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticMatchCode As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticMatchCode
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectAutomaticMatchCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectDispatch As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDispatch
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDispatch = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectCurrency As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectCurrency
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectCurrency = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Mahnen' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Mahnen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectDunningLetter As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDunningLetter
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectDunningLetter = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Label 'Workflow - Programm - Voreinstellung Kunde - Standard MwSt. berechnen' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard MwSt. berechnen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultMainInlay_ObjectSalesTaxCalculate As Text
        Get
            Return Me._lbl_Workflow_Program_DefaultMainInlay_ObjectSalesTaxCalculate
        End Get
        Set(value As Text)
            ' Nothing leaves the previous caption in place.
            If value IsNot Nothing Then
                Me._lbl_Workflow_Program_DefaultMainInlay_ObjectSalesTaxCalculate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Land' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Land' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectState As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectState
        End Get
        Set(value As Text)
            ' The text field follows the same null rule as its label
            ' lbl_Workflow_Program_DefaultMainInlay_ObjectState. When both are set from one
            ' source, a missing value keeps the old caption on each instead of clearing one of
            ' them.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectState = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Sprache' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectLanguage As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectLanguage
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectLanguage = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Stammsatz-Type (Objekt-Art)' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Stammsatz-Type (Objekt-Art)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectMainType As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectMainType
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectMainType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Zahlungs-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectPaymentPractice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Liefer-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectDeliveryCondition = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectDispatch As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectDispatch
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectDispatch = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text für das Textfeld 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' festlegen bzw. auslesen
    ''' </summary>
    ''' <remarks></remarks>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ObjectCurrency As Text
        Get
            Return Me._txt_Workflow_Program_DefaultMainInlay_ObjectCurrency
        End Get
        Set(value As Text)
            ' Same null rule as the matching label. Nothing keeps the previous caption.
            If value IsNot Nothing Then
                Me._txt_Workflow_Program_DefaultMainInlay_ObjectCurrency = value
            End If
        End Set
    End Property

#End Region

End Class
