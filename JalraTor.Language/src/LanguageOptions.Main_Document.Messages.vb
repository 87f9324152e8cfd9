Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Model"

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Speicherung nur mit Positionen - Keine Position' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SaveOnlyWithLot_NoPosition As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Belegübernahme verschiedener Lieferanten - Nicht zulässig' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ValidateDifferenceDistributor As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Status setzen auf Rechtsanwalt - Nachfrage ob Kunde gesperrt werden soll' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_CustomerLockAdvocat As String
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Status setzen auf Inkasso - Nachfrage ob Kunde gesperrt werden soll' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_CustomerLockCashing As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Änderung voreingestellter Lieferant - Folge: Artikel anderer Lieferanten werden entfernt' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ValidateFailDistributor As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Set-Artikel - Änderung nicht zulässig' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_NotChangeableSetDisplay As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Set-Artikel - Änderung nicht zulässig' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Main_Document_Position_NotChangeableSetDisplayOnlyArticleText As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Nicht änderbar - Bitte löschen und neu eingeben' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_NotChangeable As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Buchungsdatum bei D.T.A. (SEPA) nicht gesetzt' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SetBookingDate As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Änderung der MwSt. - Neuberechnung durchführen' ein.
Platzhalter #return# - für Umbruch
Platzhalter #kdwert# - für MwSt.-Berechnung der Kundeneinstellung
#belegwert# für aktuelle MwSt.-Berechnung des Beleges")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SalesTaxChanged As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Änderung des MwSt.Satz - Neuen MWSt.-Satz übernehmen' ein.
Platzhalter #return# - für Umbruch
Platzhalter #mwstneu# - neuer MwSt.-Satz
#mwstalt# - bisheriger MwSt.-Satz")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SalesTaxChangedPercent As String

    <System.ComponentModel.Category("Main_BankConnection")>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Beleg - Mahnstatus - Veränderung' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_SetDunningInfo As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Löschen von Belegkopien - Soll Löschung vollzogen werden?' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Main_Document_DeleteDocumentCopy As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Abbruch' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_Cancel As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Speicherung' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_OK As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Keine Rechnung erstellt' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_NoBill As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Anzeige erstelle Rechnungen aus Vertragsdaten' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_ShowStep As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Automatische Rechnungserstellung - Info zur automatischen Rechnungserstellung' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_Info As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Preis neuberechnen bei übernommener Position' ein.
Platzhalter #return# - für Umbruch
Platzhalter #alterwert# - für alter MwSt.-Wert
Platzhalter #neuerwert# - für neuer MwSt.-Wert")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_GetNewPrice As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position der Bestellung überschreitet den maximalen Lagerbestand' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_TooManyLotInStock As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position des Beleges unterchreitet den verfügbaren Lagerbestand' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_TooLittleLotInStock As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Position des Beleg unterchreitet die angegebene Mindestmarge.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_MinimumMarginUnderrun As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Position wurde eine Artikel-Art hinterlegt, welche keine Zahlungs-Art mit Nachnahme zulässt, welche jedoch unter Zahlungs-Art ausgewählt wurde. Artikel kann nicht ausgewählt werden.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_CashOnDeliveryIsDeactivate_Article As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Position wurde eine Artikel-Art hinterlegt, welche keine Zahlungs-Art mit Nachnahme zulässt, welche jedoch unter Zahlungs-Art ausgewählt wurde. 
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_CashOnDeliveryIsDeactivate_PaymentPractice As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Es konnten keine Bestellvorschläge ermittelt werden.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_NoneOrderProposal As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Preisänderung.
Platzhalter #return# - für Umbruch | #PreisAlt#  für Ursprungspreis | #PreisNeu# für neuer Preis")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_PriceChanged As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält keine Position.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_NoPositionInDocument As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält keine 'Normale' Position.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_NoNormalPositionInDocument As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Der Beleg enthält Artikel mit Seriennummer-Verwaltung, welche jedoch nicht korrekt zugewiesen wurden.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_SerialNumberFailed As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Position - Preisänderung - Übernahme in Sonderkondition
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Position_SetSpecialConditionFromDocumentPriceRequest As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart
Platzhalter #return# - für Umbruch | #BelegArt# für Belegart")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_NoAuthority_New As String
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart
Platzhalter #return# - für Umbruch | #BelegArt# für Belegart")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_NoAuthority_Change As String
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Neueingabe - Keine Berechtigung zur Neueingabe der ausgewählten Belegart
Platzhalter #return# - für Umbruch | #BelegArt# für Belegart")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_NoAuthority_Delete As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Fakturation - Automatische Rechnungserstellung - Fehlern eines Vertrag-Enddatums' ein.
Platzhalter #return# - für Umbruch | #VertragId# - für Vertrag-ID | #KundeId# - für Kunde-ID | #Matchcode# - für Kunde-Matchcode | #VertragName# - für Vertrag-Name | #VertragNummer# - für Vertrag-Nummer")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_ControlBilling_FailedEndDate As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Kopie - nicht vorhanden' ein.
Platzhalter #return# - für Umbruch | #VertragId# - für Vertrag-ID | #KundeId# - für Kunde-ID | #Matchcode# - für Kunde-Matchcode | #VertragName# - für Vertrag-Name | #VertragNummer# - für Vertrag-Nummer")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_Copy_Unavailable As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Kopie - Wechsel des Beleg-Datums auf ein anderes Jahr nicht möglich' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_YearChangeNotPossible As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Gutschrift aus Rechnung - Nachfrage ob Automatik eine neue Rechnung generieren soll' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_CreditFromDelivery_AutoRelevant As String


    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Zahlung-Art - nicht korrekt für Beleg-Art' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_PaymentPracticeIncorrect As String

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg - Rechnungskopie - Sammelrechnungskopie öffnen' ein.
Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Document_CollectiveBillCopyOpen As String


#End Region

End Class
