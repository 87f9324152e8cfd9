Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    <System.ComponentModel.Category("Article_BalanceProvision")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 9' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_BalanceProvision_AgentProvision9 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision9
        End Get
        Set(value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision9 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 10' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_BalanceProvision_Allowance10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance10
        End Get
        Set(value As Text)
            Me._txt_Article_BalanceProvision_Allowance10 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 10' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_BalanceProvision_AgencyProvision10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision10
        End Get
        Set(value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision10 = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 10' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_BalanceProvision_AgentProvision10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision10
        End Get
        Set(value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision10 = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_BalanceProvision")> _
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Abgleich-Provision - Löschen der Abgleich-Provision(en)' ein." & ControlChars.CrLf &
                                        "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Article_BalanceProvision_Delete As String
        Get
            Return Me._msg_Article_BalanceProvision_Delete
        End Get
        Set(value As String)
            Me._msg_Article_BalanceProvision_Delete = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Kopfeingabe - Weiter' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_Inventory_Continue As TextType
        Get
            Return Me._btn_Article_Inventory_Continue
        End Get
        Set(ByVal value As TextType)
            Me._btn_Article_Inventory_Continue = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Mobiles Gerät' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_Inventory_ImportMobile As TextType
        Get
            Return Me._btn_Article_Inventory_ImportMobile
        End Get
        Set(ByVal value As TextType)
            Me._btn_Article_Inventory_ImportMobile = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Datei - Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_Inventory_ImportFile_Text As TextType
        Get
            Return Me._btn_Article_Inventory_ImportFile_Text
        End Get
        Set(ByVal value As TextType)
            Me._btn_Article_Inventory_ImportFile_Text = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Inventureingabe - Import - Datei - Excel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_Inventory_ImportFile_Excel As TextType
        Get
            Return Me._btn_Article_Inventory_ImportFile_Excel
        End Get
        Set(ByVal value As TextType)
            Me._btn_Article_Inventory_ImportFile_Excel = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Buchungsart - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ArticleBookingType_Headline_Selection As Text
        Get
            Return Me._lbl_ArticleBookingType_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_ArticleBookingType_Headline_Selection = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Headline As Text
        Get
            Return Me._lbl_Article_Inventory_Headline
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Headline = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Vorab Inventurbestätigung - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_InventoryAdvanceInventory_Headline As Text
        Get
            Return Me._lbl_Article_InventoryAdvanceInventory_Headline
        End Get
        Set(value As Text)
            Me._lbl_Article_InventoryAdvanceInventory_Headline = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Vorab Inventurbestätigung - Korrektur Menge - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_InventoryAdvanceInventory_LotEdit_Headline As Text
        Get
            Return Me._lbl_Article_InventoryAdvanceInventory_LotEdit_Headline
        End Get
        Set(value As Text)
            Me._lbl_Article_InventoryAdvanceInventory_LotEdit_Headline = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Vorab Inventurbestätigung - Menge Menge - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_InventoryAdvanceInventory_LotEdit_Lot As Text
        Get
            Return Me._lbl_Article_InventoryAdvanceInventory_LotEdit_Lot
        End Get
        Set(value As Text)
            Me._lbl_Article_InventoryAdvanceInventory_LotEdit_Lot = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Berechnungs-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_StockShow As Text
        Get
            Return Me._lbl_Article_Inventory_StockShow
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_StockShow = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Datum' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Date As Text
        Get
            Return Me._lbl_Article_Inventory_Date
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Date = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Art' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_ArticleBookingType As Text
        Get
            Return Me._lbl_Article_Inventory_ArticleBookingType
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_ArticleBookingType = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Inventur-Information' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Info As Text
        Get
            Return Me._lbl_Article_Inventory_Info
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Info = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Stock As Text
        Get
            Return Me._lbl_Article_Inventory_Stock
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Stock = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager wovon der Bestand bei Umbuchung entnommen werden soll' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_StockBookingFrom As Text
        Get
            Return Me._lbl_Article_Inventory_StockBookingFrom
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_StockBookingFrom = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Lager wohin der Bestand bei Umbuchung gebucht werden soll' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_StockBookingTo As Text
        Get
            Return Me._lbl_Article_Inventory_StockBookingTo
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_StockBookingTo = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Mitarbeiter' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_User As Text
        Get
            Return Me._lbl_Article_Inventory_User
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_User = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Artikel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_Article As Text
        Get
            Return Me._lbl_Article_Inventory_Article_Article
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_Article = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand Differenz' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_ActualDifference As Text
        Get
            Return Me._lbl_Article_Inventory_Article_ActualDifference
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_ActualDifference = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand IST (Alt)' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_ActualStock As Text
        Get
            Return Me._lbl_Article_Inventory_Article_ActualStock
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_ActualStock = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Differenz-Bestand' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_DifferenceStock As Text
        Get
            Return Me._lbl_Article_Inventory_Article_DifferenceStock
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_DifferenceStock = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand gezählt (Neuer IST-Bestand)' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_LotCounted As Text
        Get
            Return Me._lbl_Article_Inventory_Article_LotCounted
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_LotCounted = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Titel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Title As Text
        Get
            Return Me._lbl_Article_Inventory_Title
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Title = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand - Bestätigung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_Confirmation As Text
        Get
            Return Me._lbl_Article_Inventory_Article_Confirmation
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_Confirmation = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand - Differenz' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_Difference As Text
        Get
            Return Me._lbl_Article_Inventory_Article_Difference
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_Difference = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Inventureingabe - Bestand - Artikel - Aktiv/Deaktiv' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_Inventory_Article_Activate As Text
        Get
            Return Me._lbl_Article_Inventory_Article_Activate
        End Get
        Set(value As Text)
            Me._lbl_Article_Inventory_Article_Activate = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Inventur-Datum' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Date As Text
        Get
            Return Me._txt_Article_Inventory_Date
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Date = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Inventur-Information' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Info As Text
        Get
            Return Me._txt_Article_Inventory_Info
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Info = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Lager' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Stock As Text
        Get
            Return Me._txt_Article_Inventory_Stock
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Stock = value
        End Set
    End Property


    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Mitarbeiter' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_User As Text
        Get
            Return Me._txt_Article_Inventory_User
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_User = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Artikel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Article_Article As Text
        Get
            Return Me._txt_Article_Inventory_Article_Article
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Article_Article = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - gezählter Bestand (Neuer IST-Bestand)' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Article_LotCounted As Text
        Get
            Return Me._txt_Article_Inventory_Article_LotCounted
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Article_LotCounted = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Differenz-Bestand' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Article_DifferenceLot As Text
        Get
            Return Me._txt_Article_Inventory_Article_DifferenceLot
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Article_DifferenceLot = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory_Article")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Inventureingabe - Titel' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_Inventory_Title As Text
        Get
            Return Me._txt_Article_Inventory_Title
        End Get
        Set(value As Text)
            Me._txt_Article_Inventory_Title = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Inventur' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_Inventory As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_Inventory
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_Inventory = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Differenzbuchung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_Difference As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_Difference
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_Difference = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_Rebooking As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_Rebooking
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_Rebooking = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Kommissionsbeleg' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_RebookingCommission As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_RebookingCommission
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_RebookingCommission = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Rückbuchung aus Kommission' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_BackpostingCommission As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_BackpostingCommission
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_BackpostingCommission = value
        End Set
    End Property

    <System.ComponentModel.Category("Article_Inventory")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Artikel-Inventureingabe - Art der Artikel-Buchung - Umbuchung durch Fertigung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Inventory_ArticleBookingType_RebookingProduction As Text
        Get
            Return Me._rad_Article_Inventory_ArticleBookingType_RebookingProduction
        End Get
        Set(value As Text)
            Me._rad_Article_Inventory_ArticleBookingType_RebookingProduction = value
        End Set
    End Property
End Class
