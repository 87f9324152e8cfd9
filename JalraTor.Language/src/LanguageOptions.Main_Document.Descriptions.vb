Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Main_Document"
#Region "Description"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Übernahme - Übernommener Artikel ist deaktiviert worden
    ''' Platzhalter #return# - für Umbruch | #deaktiveposition# für dekativierte Positionen
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Übernahme - Übernommener Artikel ist deaktiviert worden" & vbCrLf & "Platzhalter #return# - für Umbruch | #deaktiveposition# für dekativierte Positionen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_PositionIsDeactive As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Übernahme in Bestellung - E.K.-Preis wurde zwisschenzeitlich verändert
    ''' Platzhalter #return# - für Umbruch | #article# für Artikel | #priceold# für bisheriger Preis | #pricenew# für neuer Preis
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Übernahme in Bestellung - E.K.-Preis wurde zwisschenzeitlich verändert" & vbCrLf & "Platzhalter #return# - für Umbruch | #article# für Artikel | #priceold# für bisheriger Preis | #pricenew# für neuer Preis"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_BasePriceChanged As String
    ' msg_Main_Document_BasePriceChanged

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Beleg - Nachfrage ob Rechnung mit offener Gutschrift verrechnet werden soll' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' Platzhalter #sum# - für Summe der offenen Gutschriften
    ''' Platzhalter #count# - für Anzahl der offenen Gutschriften
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Nachricht für 'Beleg - Nachfrage ob Rechnung mit offener Gutschrift verrechnet werden soll' ein." & vbCrLf & "Platzhalter #return# - für Umbruch" & vbCrLf & "Platzhalter #sum# - für Summe der offenen Gutschriften" & vbCrLf & "Platzhalter #count# - für Anzahl der offenen Gutschriften"), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_OpenCreditClearing As String


#Region "Grundbeleg-Arten"
    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.")>
    Public Overridable Property des_Main_Document_SourceCommercialAgency_Abbreviation As String

    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.")>
    Public Overridable Property des_Main_Document_SourceBilling_Abbreviation As String

    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.")>
    Public Overridable Property des_Main_Document_SourceOrdering_Abbreviation As String


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Handelsvertretung' an.")>
    Public Overridable Property des_Main_Document_SourceCommercialAgency As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Faktura' an.")>
    Public Overridable Property des_Main_Document_SourceBilling As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Grundbeleg-Art Bestellung' an.")>
    Public Overridable Property des_Main_Document_SourceOrdering As String
#End Region 'Grundbeleg-Arten

#Region "Beleg-Arten"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Anfrage' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Anfrage' an.")>
    Public Overridable Property des_Main_Document_Type_Request As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Bestellung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Bestellung' an.")>
    Public Overridable Property des_Main_Document_Type_Booking As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Angebot' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Angebot' an.")>
    Public Overridable Property des_Main_Document_Type_Offering As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Auftrag' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Auftrag' an.")>
    Public Overridable Property des_Main_Document_Type_Order As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Lieferschein' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Lieferschein' an.")>
    Public Overridable Property des_Main_Document_Type_Delivery As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Rechnung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Rechnung' an.")>
    Public Overridable Property des_Main_Document_Type_Bill As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art A-Konto Rechnung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art A-Konto Rechnung' an.")>
    Public Overridable Property des_Main_Document_Type_AAccountBill As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Retoure' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Retoure' an.")>
    Public Overridable Property des_Main_Document_Type_Retoure As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Gutschrift' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Gutschrift' an.")>
    Public Overridable Property des_Main_Document_Type_Credit As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg' an.")>
    Public Overridable Property des_Main_Document_Type_Cash As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg-Retoure' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Art Kassenbeleg-Retoure' an.")>
    Public Overridable Property des_Main_Document_Type_CashCancellation As String
#End Region 'Beleg-Arten

#Region "Beleg-Status"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ok' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ok' an.")>
    Public Overridable Property des_Main_Document_Status_Ok As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Überzahlung' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Überzahlung' an.")>
    Public Overridable Property des_Main_Document_Status_Overpaid As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Offen' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Offen' an.")>
    Public Overridable Property des_Main_Document_Status_Outstanding As String

#Region "Beleg-Mahnstatus"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Kontoauszug erhalten' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Kontoauszug erhalten' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatus0 As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 1. Mahnung erhalten' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 1. Mahnung erhalten' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatus1 As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 2. Mahnung erhalten' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 2. Mahnung erhalten' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatus2 As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 3. Mahnung erhalten' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status 3. Mahnung erhalten' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatus3 As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Rechtsanwalt' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Rechtsanwalt' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusAdvocat As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Titel' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Titel' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusSection As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ausgebucht' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ausgebucht' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusAdjust As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Inkasso' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Inkasso' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusCashing As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Klärungsfall' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Klärungsfall' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusClarificationCase As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ratenzahlung erhalten' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Beleg-Status Ratenzahlung erhalten' an.")>
    Public Overridable Property des_Main_Document_Status_OutstandingDunningStatusInstallmentPayer As String
#End Region 'Beleg-Mahnstatus
#End Region 'Beleg-Status

#Region "Positions-Arten"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Position' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Position' an.")>
    Public Overridable Property des_Main_Document_Position_Character_Position As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Eventual-Position' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Eventual-Position' an.")>
    Public Overridable Property des_Main_Document_Position_Character_EventualPosition As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Kommentar' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Kommentar' an.")>
    Public Overridable Property des_Main_Document_Position_Character_Comment As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Zwischensumme' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Zwischensumme' an.")>
    Public Overridable Property des_Main_Document_Position_Character_SubTotal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Seitenvorschub' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Positions-Art Seitenvorschub' an.")>
    Public Overridable Property des_Main_Document_Position_Character_FormFeed As String

#Region "Set"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set' an.")>
    Public Overridable Property des_Main_Document_Position_Character_Set As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Anzeige' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Anzeige' an.")>
    Public Overridable Property des_Main_Document_Position_Character_SetDisplay As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position' an.")>
    Public Overridable Property des_Main_Document_Position_Character_SetPosition As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position Anzeige' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set Position Anzeige' an.")>
    Public Overridable Property des_Main_Document_Position_Character_SetPositionDisplay As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set mit Zusatzartikel' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Artikel-Set mit Zusatzartikel' an.")>
    Public Overridable Property des_Main_Document_Position_Character_Set_Plus As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Zusatzartikel aus Artikel-Set' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Zusatzartikel aus Artikel-Set' an.")>
    Public Overridable Property des_Main_Document_Position_Character_SetPosition_Plus As String
#End Region 'Set
#End Region 'Positions-Arten

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'kein Eintrag / keine Einträge' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'kein Eintrag / keine Einträge' an.")>
    Public Overridable Property des_NoEntry As String


#Region "Inkasso-Gründe"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Kein' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Kein' an.")>
    Public Overridable Property des_Main_CashingGround_None As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Nichtzahler' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Nichtzahler' an.")>
    Public Overridable Property des_Main_CashingGround_NotPayer As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Insolvent' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Insolvent' an.")>
    Public Overridable Property des_Main_CashingGround_Insolvency As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Rückholer' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Inkasso-Grund Rückholer' an.")>
    Public Overridable Property des_Main_CashingGround_GetBack As String

#End Region 'Inkasso-Gründe

    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Keine Freigabe benötigt' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Keine Freigabe benötigt' an.")>
    Public Overridable Property des_Main_Document_NoReleaseRequired As String

    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Zahlung erledigt' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Zahlung erledigt' an.")>
    Public Overridable Property des_Main_Document_PaymentDone As String

    ''' <summary>
    ''' Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Auftrag an den Versand übergeben (Datum/Zeit)' an.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Abkürzung eines Description-Feldes für 'Beleg - Auftrag an den Versand übergeben (Datum/Zeit)' an.")>
    Public Overridable Property des_Main_Document_ShippingTransferInfo As String

#End Region 'Description


#Region "Menü"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - ohne Artikel' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - ohne Artikel' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_CommercialAgency_InputCharacter_WithoutArticle As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - mit Artikel' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg-Eingabe - Standard Eingabe Handelsvertretung - mit Artikel' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_CommercialAgency_InputCharacter_WithArticle As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung (Kopie)' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 1. Mahnung (Kopie)' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning1Copy As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung' ein.
    ''' </summary>
    ''' <returns></returns>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - 2. Mahnung' ein."), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Main_Document_Dunning2 As Text

#End Region 'Menü


#End Region 'Main_Document

End Class
