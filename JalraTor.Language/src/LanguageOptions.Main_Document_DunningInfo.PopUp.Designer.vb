Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal
Imports CSDatabase
Imports CSStruct
Imports CSSQL
Imports CSConfig
Imports CSOptions

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    <Category("Report_CustomerDistributorInfo"),
       Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Sperr-Info' ein."),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerDistributorInfo_SearchFilter_LockInfo As Text
        Get
            Return _txt_Report_CustomerDistributorInfo_SearchFilter_LockInfo
        End Get
        Set(Value As Text)
            _txt_Report_CustomerDistributorInfo_SearchFilter_LockInfo = Value
        End Set
    End Property
    <Category("Report_CustomerDistributorInfo"),
      Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Kunden-Lieferanteninfo - Abfrage Kunde seit' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_CustomerDistributorInfo_SearchFilter_CustomerSinceFrom As Text
        Get
            Return _chk_Report_CustomerDistributorInfo_SearchFilter_CustomerSinceFrom
        End Get
        Set(Value As Text)
            _chk_Report_CustomerDistributorInfo_SearchFilter_CustomerSinceFrom = Value
        End Set
    End Property

    <Category("Main_PopUp"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz - Popup-Information' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_PopUp As TextType
        Get
            Return _btn_Main_PopUp
        End Get
        Set(Value As TextType)
            _btn_Main_PopUp = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Popup-Information - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_PopUp_Headline As Text
        Get
            Return _lbl_Main_PopUp_Headline
        End Get
        Set(Value As Text)
            _lbl_Main_PopUp_Headline = Value
        End Set
    End Property

    <Category("Article_PopUp"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Katalogbeschreibung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_PopUpRegister_Headline As Text
        Get
            Return _lbl_Article_PopUpRegister_Headline
        End Get
        Set(Value As Text)
            _lbl_Article_PopUpRegister_Headline = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Popup-Information - Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_PopUp_Text As Text
        Get
            Return _lbl_Main_PopUp_Text
        End Get
        Set(Value As Text)
            _lbl_Main_PopUp_Text = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Popup-Information - Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_PopUp_Text As Text
        Get
            Return _txt_Main_PopUp_Text
        End Get
        Set(Value As Text)
            _txt_Main_PopUp_Text = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz - Popup-Information - Popup Aktiv' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_PopUp_Active As Text
        Get
            Return _chk_Main_PopUp_Active
        End Get
        Set(Value As Text)
            _chk_Main_PopUp_Active = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz - Popup-Information - Popup Aktiv' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_PopUp_Active_Position As Text
        Get
            Return _chk_Main_PopUp_Active_Position
        End Get
        Set(Value As Text)
            _chk_Main_PopUp_Active_Position = Value
        End Set
    End Property

    <Category("Main_PopUp"), Description("Hier geben Sie die Nachricht für 'Stammsatz - Popup-Information - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_PopUp_Delete As String
        Get
            Return _msg_Main_PopUp_Delete
        End Get
        Set(Value As String)
            _msg_Main_PopUp_Delete = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Popup-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_PopupInfo As TextType
        Get
            Return _btn_Article_PopupInfo
        End Get
        Set(Value As TextType)
            _btn_Article_PopupInfo = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Popup-Information - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_PopupInfo_Headline As Text
        Get
            Return _lbl_Article_PopupInfo_Headline
        End Get
        Set(Value As Text)
            _lbl_Article_PopupInfo_Headline = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Popup-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_PopupInfo As Text
        Get
            Return _lbl_Article_PopupInfo
        End Get
        Set(Value As Text)
            _lbl_Article_PopupInfo = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Popup-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_PopupInfo As Text
        Get
            Return _txt_Article_PopupInfo
        End Get
        Set(Value As Text)
            _txt_Article_PopupInfo = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Frage für 'Artikel - Popup-Information - Löschen der Popup-Information' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_PopupInfo_Delete As String
        Get
            Return _msg_Article_PopupInfo_Delete
        End Get
        Set(Value As String)
            _msg_Article_PopupInfo_Delete = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Nachricht für 'Artikel - Popup-Information - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_PopupInfo_Killed As String
        Get
            Return _msg_Article_PopupInfo_Killed
        End Get
        Set(Value As String)
            _msg_Article_PopupInfo_Killed = Value
        End Set
    End Property

    <Category("Article_PopupInfo"), Description("Hier geben Sie die Nachricht für 'Artikel - Popup-Information - Doppelte Popup-Information' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_PopupInfo_DoubleRecord As String
        Get
            Return _msg_Article_PopupInfo_DoubleRecord
        End Get
        Set(Value As String)
            _msg_Article_PopupInfo_DoubleRecord = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"),
   Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mahnstatus' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_DunningInfo As TextType
        Get
            Return _btn_Main_Document_DunningInfo
        End Get
        Set(Value As TextType)
            _btn_Main_Document_DunningInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Kontoauszug-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter0Date As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter0Date
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter0Date = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Kontoauszug-Kosten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter0Costs As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter0Costs
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter0Costs = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 1. Mahnung Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter1Date As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter1Date
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter1Date = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 1. Mahnung Kosten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter1Costs As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter1Costs
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter1Costs = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 2. Mahnung Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter2Date As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter2Date
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter2Date = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 2. Mahnung Kosten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter2Costs As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter2Costs
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter2Costs = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 3. Mahnung Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter3Date As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter3Date
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter3Date = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - 3. Mahnung Kosten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningLetter3Costs As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningLetter3Costs
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningLetter3Costs = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Rechtsanwalt Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_AdvocatDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_AdvocatDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_AdvocatDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Rechtsanwalt Kosten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_AdvocatCosts As Text
        Get
            Return _lbl_Main_Document_DunningInfo_AdvocatCosts
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_AdvocatCosts = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Titel Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_SectionDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_SectionDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_SectionDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Rechnung ausgebucht' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_AdjustDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_AdjustDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_AdjustDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Summe ausgebucht' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_AdjustSum As Text
        Get
            Return _lbl_Main_Document_DunningInfo_AdjustSum
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_AdjustSum = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Ausgebucht-Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_AdjustInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_AdjustInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_AdjustInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Rechnung mahnen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_Dunning As Text
        Get
            Return _lbl_Main_Document_DunningInfo_Dunning
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_Dunning = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Rechnung mahnen - Mahninfo' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_DunningInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_DunningInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_DunningInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Entgeltminderung-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ConsiderationReductionDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ConsiderationReductionDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ConsiderationReductionDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Entgeltminderung-Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ConsiderationReductionSum As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ConsiderationReductionSum
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ConsiderationReductionSum = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Entgeltminderung-Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ConsiderationReductionInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ConsiderationReductionInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ConsiderationReductionInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Inkasso-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_CashingDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_CashingDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_CashingDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Inkasso-Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_CashingInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_CashingInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_CashingInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Inkasso-Grund' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_CashingGround As Text
        Get
            Return _lbl_Main_Document_DunningInfo_CashingGround
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_CashingGround = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Ratenzahler-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_InstallmentPayerDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_InstallmentPayerDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_InstallmentPayerDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Ratenzahler-Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_InstallmentPayerInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_InstallmentPayerInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_InstallmentPayerInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Klärungsfall-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ClarificationCaseDate As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ClarificationCaseDate
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ClarificationCaseDate = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Klärungsfall-Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ClarificationCaseInfo As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ClarificationCaseInfo
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ClarificationCaseInfo = Value
        End Set
    End Property

    <Category("Main_Document_DunningInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnstatus - Klärungsfall-Bearbeiter' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_DunningInfo_ClarificationCaseUser As Text
        Get
            Return _lbl_Main_Document_DunningInfo_ClarificationCaseUser
        End Get
        Set(Value As Text)
            _lbl_Main_Document_DunningInfo_ClarificationCaseUser = Value
        End Set
    End Property

End Class
