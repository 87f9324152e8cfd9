Partial Public Class LanguageOptions_English
    Inherits LanguageOptions
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Headline_Selection As Text
        Get
            Return Me._lbl_VariantType_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Headline_Selection = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Matchcode' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Matchcode As Text
        Get
            Return Me._lbl_VariantType_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bezeichnung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Description As Text
        Get
            Return Me._lbl_VariantType_Description
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Description = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 1' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Image1 As Text
        Get
            Return Me._lbl_VariantType_Image1
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Image1 = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 2' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Image2 As Text
        Get
            Return Me._lbl_VariantType_Image2
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Image2 = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 3' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Image3 As Text
        Get
            Return Me._lbl_VariantType_Image3
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Image3 = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 4' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Image4 As Text
        Get
            Return Me._lbl_VariantType_Image4
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Image4 = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 5' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_VariantType_Image5 As Text
        Get
            Return Me._lbl_VariantType_Image5
        End Get
        Set(value As Text)
            Me._lbl_VariantType_Image5 = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Varianten-Satz - Matchcode' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_VariantType_Matchcode As Text
        Get
            Return Me._txt_VariantType_Matchcode
        End Get
        Set(value As Text)
            Me._txt_VariantType_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Varianten-Satz - Bezeichnung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_VariantType_Description As Text
        Get
            Return Me._txt_VariantType_Description
        End Get
        Set(value As Text)
            Me._txt_VariantType_Description = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Varianten-Satz - Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_VariantType As Text
        Get
            Return Me._lsv_VariantType
        End Get
        Set(value As Text)
            Me._lsv_VariantType = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Varianten-Satz - Matchcode' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_VariantType_Matchcode As String
        Get
            Return Me._lsv_clm_VariantType_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_VariantType_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Varianten-Satz - Bezeichnung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_VariantType_Description As String
        Get
            Return Me._lsv_clm_VariantType_Description
        End Get
        Set(value As String)
            Me._lsv_clm_VariantType_Description = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_VariantType_Delete As String
        Get
            Return Me._msg_VariantType_Delete
        End Get
        Set(value As String)
            Me._msg_VariantType_Delete = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_VariantType_Killed As String
        Get
            Return Me._msg_VariantType_Killed
        End Get
        Set(value As String)
            Me._msg_VariantType_Killed = value
        End Set
    End Property
    <System.ComponentModel.Category("VariantType")> <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_VariantType_DoubleRecord As String
        Get
            Return Me._msg_VariantType_DoubleRecord
        End Get
        Set(value As String)
            Me._msg_VariantType_DoubleRecord = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gutschein - Vorlage' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property btn_Bonus_Boilerplate As TextType
        Get
            Return Me._btn_Bonus_Boilerplate
        End Get
        Set(value As TextType)
            Me._btn_Bonus_Boilerplate = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gutschein - Erstellung starten' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property btn_Bonus_GenerateStart As TextType
        Get
            Return Me._btn_Bonus_GenerateStart
        End Get
        Set(value As TextType)
            Me._btn_Bonus_GenerateStart = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Headline As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Headline
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Headline = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Headline_Register As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Headline_Register
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Headline_Register = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Headline_Search As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Headline_Search
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Headline_Search = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Überschrift der Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Headline_Selection As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Headline_Selection
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Headline_Selection = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Matchcode' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Matchcode As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Matchcode
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Gültig für Shop' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_ActiveShop As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_ActiveShop
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_ActiveShop = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Gültig für Warenwirtschaft' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_ActiveBilling As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_ActiveBilling
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_ActiveBilling = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschein - Vorlage - Wert der Gutschein-Vorlage' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Boilerplate_Value As Text
        Get
            Return Me._lbl_Bonus_Boilerplate_Value
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Boilerplate_Value = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Anzahl' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Count As Text
        Get
            Return Me._lbl_Bonus_Count
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Count = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Anzahl' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Codelength As Text
        Get
            Return Me._lbl_Bonus_Codelength
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Codelength = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv von' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidFrom As Text
        Get
            Return Me._lbl_Bonus_ValidFrom
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidFrom = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv von Datum' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidFromDate As Text
        Get
            Return Me._lbl_Bonus_ValidFromDate
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidFromDate = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv bis' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidTo As Text
        Get
            Return Me._lbl_Bonus_ValidTo
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidTo = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültiv bis Datum' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidToDate As Text
        Get
            Return Me._lbl_Bonus_ValidToDate
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidToDate = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültigkeitsdauer in Tagen' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidTimeDays As Text
        Get
            Return Me._lbl_Bonus_ValidTimeDays
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidTimeDays = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Gültigkeitsdauer in Tagen nach Aktivierung:' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_ValidTimeValue As Text
        Get
            Return Me._lbl_Bonus_ValidTimeValue
        End Get
        Set(value As Text)
            Me._lbl_Bonus_ValidTimeValue = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutscheine - Code' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Bonus_Code As Text
        Get
            Return Me._lbl_Bonus_Code
        End Get
        Set(value As Text)
            Me._lbl_Bonus_Code = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschein - Vorlage - Matchcode' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_Boilerplate_Matchcode As Text
        Get
            Return Me._txt_Bonus_Boilerplate_Matchcode
        End Get
        Set(value As Text)
            Me._txt_Bonus_Boilerplate_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschein - Vorlage - Wert des Gutscheins' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_Boilerplate_Value As Text
        Get
            Return Me._txt_Bonus_Boilerplate_Value
        End Get
        Set(value As Text)
            Me._txt_Bonus_Boilerplate_Value = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Anzahl' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_Count As Text
        Get
            Return Me._txt_Bonus_Count
        End Get
        Set(value As Text)
            Me._txt_Bonus_Count = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdatum von' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_ValidFrom As Text
        Get
            Return Me._txt_Bonus_ValidFrom
        End Get
        Set(value As Text)
            Me._txt_Bonus_ValidFrom = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdatum bis' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_ValidTo As Text
        Get
            Return Me._txt_Bonus_ValidTo
        End Get
        Set(value As Text)
            Me._txt_Bonus_ValidTo = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutscheine - Gültigkeitsdauer' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Bonus_ValidTimeDays As Text
        Get
            Return Me._txt_Bonus_ValidTimeDays
        End Get
        Set(value As Text)
            Me._txt_Bonus_ValidTimeDays = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Gutschein - Vorlage - Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_Bonus_Boilerplate As Text
        Get
            Return Me._lsv_Bonus_Boilerplate
        End Get
        Set(value As Text)
            Me._lsv_Bonus_Boilerplate = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Gutscheine - Auflistung' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_Bonus As Text
        Get
            Return Me._lsv_Bonus
        End Get
        Set(value As Text)
            Me._lsv_Bonus = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Name' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_Boilerplate_Matchcode As String
        Get
            Return Me._lsv_clm_Bonus_Boilerplate_Matchcode
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_Boilerplate_Matchcode = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Wert' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_Boilerplate_Value As String
        Get
            Return Me._lsv_clm_Bonus_Boilerplate_Value
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_Boilerplate_Value = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Gültig für Shop' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_Boilerplate_Shop As String
        Get
            Return Me._lsv_clm_Bonus_Boilerplate_Shop
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_Boilerplate_Shop = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Vorlage - Gültig für Warenwirtschaft' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_Boilerplate_Billing As String
        Get
            Return Me._lsv_clm_Bonus_Boilerplate_Billing
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_Boilerplate_Billing = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - ID' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_Id As String
        Get
            Return Me._lsv_clm_Bonus_Id
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_Id = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - gültig von' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_ValidFromDate As String
        Get
            Return Me._lsv_clm_Bonus_ValidFromDate
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_ValidFromDate = value
        End Set
    End Property
    <System.ComponentModel.Category("Bonus")> <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - gültig bis' ein.")> <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Bonus_ValidToDate As String
        Get
            Return Me._lsv_clm_Bonus_ValidToDate
        End Get
        Set(value As String)
            Me._lsv_clm_Bonus_ValidToDate = value
        End Set
    End Property
End Class
