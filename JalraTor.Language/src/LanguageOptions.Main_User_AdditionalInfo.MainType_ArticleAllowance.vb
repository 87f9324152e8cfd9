Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Stammdaten-Art"

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Stammdaten-Art - Artikel-Art - Rabatt - Matchcode der Artikel-Art'
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Matchcode der Artikel-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleAllowance_MainType As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Stammdaten-Art - Artikel-Art - Rabatt - Preiskategorie'
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Preiskategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleAllowance_PriceCategory As String

    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Stammdaten-Art - Artikel-Art - Rabatt - Beleg-Merkmal'
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleAllowance_DocumentNote As String


    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Stammdaten-Art - Artikel-Art - Rabatt - Standard'
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Rabatt - Standard' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleAllowance_AllowanceStandard As String

    ''' <summary>
    ''' Nachricht für 'Stammdaten-Art - Artikel-Art - Rabatt - Löschen'
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Löschen' ein." & vbNewLine &
                          "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleAllowance_Delete As String

    ''' <summary>
    ''' Nachricht für 'Stammdaten-Art - Artikel-Art - Rabatt - Bereits Gelöscht'
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Bereits Gelöscht' ein." & vbNewLine &
                          "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleAllowance_Killed As String

    ''' <summary>
    ''' Nachricht für 'Stammdaten-Art - Artikel-Art - Rabatt - Ungültige Preiskategorie'
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Ungültige Preiskategorie' ein." & vbNewLine &
                          "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleAllowance_InvalidPriceCategorySelection As String

    ''' <summary>
    ''' Nachricht für 'Stammdaten-Art - Artikel-Art - Rabatt - Ungültiges Beleg-Merkmals'
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <CategoryAttribute("MainType_ArticleAllowance")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Rabatt - Ungültiges Beleg-Merkmals' ein." & vbNewLine &
                          "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleAllowance_InvalidDocumentNoteSelection As String



#End Region

#Region "Haupt - Mitarbeiter-Zusatz"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Mitarbeiter-Zusatz' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Mitarbeiter-Zusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_User_AdditionalInfo() As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Überschrift' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_Headline() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Art' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_MainType() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Gruppe' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_Group() As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Externes Login-Name (Kürzel)' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Externes Login-Name (Kürzel)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_ExternLoginName() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Personal-Nummer' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Personal-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_Number() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Passwort' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Passwort mit Wiederholung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_Password() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Passwort  Aktualisierung' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Passwort Aktualisierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_PasswordToUpdate() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Passwort  Aktualisierung - Info' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Passwort Aktualisierung - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_PasswordToUpdateInfo() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - PIN' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - PIN mit Wiederholung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_Pin() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Eintritt-Datum' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Eintritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_DateEntry() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Austrittt-Datum' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Austritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_DateExit() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Sonstige Information' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_OtherInfo1() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Sonstige Information' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_OtherInfo2() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Sonstige Information' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_OtherInfo3() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Kostenstelle' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kostenstelle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_CostCentre() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Software-Benutzer' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Software-Benutzer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareUser() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Software-Administrator' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Software-Administrator' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareAdmin() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Mitarbeiter-Zusatz - Vertrags-Administrator' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Vertrag-Administrator' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareAgreementAdmin() As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareBackofficeUser() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer-Admin' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer-Admin' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareBackofficeAdmin() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer-Sammeladmin' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Kundenbetreuer-Sammeladmin' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_SoftwareBackofficeCollectiveAdmin() As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Zwei Faktor Authentifizierung - Mailadresse' ein.
    ''' </summary>
    <CategoryAttribute("Main_Agent_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Zwei Faktor Authentifizierung - Mailadresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_AdditionalInfo_TFAMailAddress() As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Art' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_MainType() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Gruppe' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_Group() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Personal-Nummer' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Personal-Nummer (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_Number() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Externier Login-Name (Kürzel)' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Externer Login-Name (Kürzel)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_ExternLoginName() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Passwort' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_Password() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Wiederholung Passwort' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Wiederholung Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_PasswordRepeat() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - PIN' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - PIN (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_PIN() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Wiederholung PIN' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Wiederholung PIN (Anmeldung an Kasse)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_PINResume() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Eintritt-Datum' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Eintritt-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_DateEntry() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Austritt-Datum' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Austritts-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_DateExit() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Mitarbeiter-Zusatz - Sonstige Informationen' ein.
    ''' </summary>
    <CategoryAttribute("Main_User_AdditionalInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_OtherInfo1() As Text

#End Region


End Class
