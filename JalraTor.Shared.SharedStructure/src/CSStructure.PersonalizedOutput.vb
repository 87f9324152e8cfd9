Option Strict Off
Option Explicit On
Partial Public Class CSStructure

#Region "Structure ClsPersonalizedoutput - funktions"
    Partial Public Class clsPersonalizedOutput
        Implements ICloneable

        ''' <summary>
        ''' MainIdKey starts at -1, not 0, and a new instance keeps -1 until a caller assigns a key,
        ''' so any test for a set key has to compare against -1. The other members follow fixed
        ''' defaults too. Every String property starts as "" rather than Nothing, so a placeholder
        ''' with no value yields empty text. DocumentHeader is the one exception and starts as
        ''' Nothing, so it must be checked before its members are read. The position list is created
        ''' with each instance, so it is empty but never Nothing. Agreement_RunningTime_Month is a
        ''' Short starting at 0, so zero means no running time was given.
        ''' </summary>
        Public Property MainIdKey As Long = -1

        ''' <summary>
        ''' Die Adresse (erste Zeile) dieser Partnerfirma
        ''' </summary>
        Public Property Company1 As String = ""
        ''' <summary>
        ''' Die Adresse (zweite Zeile) dieser Partnerfirma
        ''' </summary>
        Public Property Company2 As String = ""
        ''' <summary>
        ''' Die Adresse (dritte Zeile) dieser Partnerfirma
        ''' </summary>
        Public Property Company3 As String = ""
        ''' <summary>
        ''' Die Straßenangabe dieser Partnerfirma
        ''' </summary>
        Public Property Street As String = ""
        ''' <summary>
        ''' Die Postleitzahl dieser Partnerfirma
        ''' </summary>
        Public Property Postcode As String = ""
        ''' <summary>
        ''' Der Ort dieser Partnerfirma
        ''' </summary>
        Public Property City As String = ""
        ''' <summary>
        ''' Die Anrede dieser Partnerfirma
        ''' </summary>
        Public Property Salutation As String = ""
        ''' <summary>
        ''' Der Titel dieser Partnerfirma
        ''' </summary>
        Public Property Title As String = ""
        ''' <summary>
        ''' Der Vorname dieser Partnerfirma
        ''' </summary>
        Public Property Firstname As String = ""
        ''' <summary>
        ''' Der Nachname dieser Partnerfirma
        ''' </summary>
        Public Property Lastname As String = ""
        ''' <summary>
        ''' Die Telefonnummer dieser Partnerfirma 
        ''' </summary>
        Public Property Phone As String = ""
        ''' <summary>
        ''' Die Faxnummer dieser Partnerfirma 
        ''' </summary>
        Public Property Fax As String = ""
        ''' <summary>
        ''' Die Webadresse dieser Partnerfirma 
        ''' </summary>
        Public Property Internet As String = ""
        ''' <summary>
        ''' Die Email-Adresse dieser Partnerfirma 
        ''' </summary>
        Public Property Mail As String = ""

#Region "Kundendaten"
        ''' <summary>
        ''' Die Kundennummer bei der Partnerfirma
        ''' </summary>
        Public Property Customer_Number As String = ""

        ''' <summary>
        ''' Die Debitorennummer bei der Partnerfirma (OP beim Kunden) (OP Liste)
        ''' </summary>
        Public Property Customer_DebitorNumber As String = ""

        ''' <summary>
        ''' Freitext-Feld 1 der Kundendaten bei der Partnerfirma
        ''' </summary>
        Public Property Customer_Other1 As String = ""
        ''' <summary>
        ''' Freitext-Feld 2 der Kundendaten bei der Partnerfirma
        ''' </summary>
        Public Property Customer_Other2 As String = ""
        ''' <summary>
        ''' Freitext-Feld 3 der Kundendaten bei der Partnerfirma
        ''' </summary>
        Public Property Customer_Other3 As String = ""
        ''' <summary>
        ''' Die Online-Zugangsdaten: Benutzername (UserId) bei der Partnerfirma
        ''' </summary>
        Public Property Customer_OnlineAccess As String = ""
        ''' <summary>
        ''' Die Online-Zugangsdaten: Kennwort (Password) bei der Partnerfirma
        ''' </summary>
        Public Property Customer_OnlinePassword As String = ""
        ''' <summary>
        ''' Die Online-Zugangsdaten: Email-Adresse bei der Partnerfirma
        ''' </summary>
        Public Property Customer_OnlineEMail As String = ""
#End Region


#Region "Bankverbindung"
        ''' <summary>
        ''' Der Name der Kreditinstituts (Bank) bei der Partnerfirma
        ''' </summary>
        Public Property BankConnection_BankName As String = ""
        ''' <summary>
        ''' Der Ort der Kreditinstituts (Bank) bei der Partnerfirma
        ''' </summary>
        Public Property BankConnection_BankCity As String = ""
        ''' <summary>
        ''' Der SWIFT-Code des Kreditinstituts (Bank) bei der Partnerfirma
        ''' </summary>
        Public Property BankConnection_BIC As String = ""
        ''' <summary>
        ''' Die IBAN-Kontonummer bei der Partnerfirma
        ''' </summary>
        Public Property BankConnection_IBAN As String = ""
        ''' <summary>
        ''' Die IBAN-Kontonummer bei der Partnerfirma, Blöcke mit Leerzeichen
        ''' </summary>
        Public Property BankConnection_IBANMask As String = ""

#End Region
        ''' <summary>
        ''' Anrede des Kunden bei der Partnerfirma (Standard-Text)
        ''' </summary>
        Public Property FormOfAddress As String = ""

        ''' <summary>
        ''' Die Anrede des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Salutation As String = ""
        ''' <summary>
        ''' Der Titel des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Title As String = ""
        ''' <summary>
        ''' Der Vorname des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Firstname As String = ""
        ''' <summary>
        ''' Der Nachname des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Lastname As String = ""
        ''' <summary>
        ''' Die Telefonnummer des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Phone As String = ""
        ''' <summary>
        ''' Die Faxnummer des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Fax As String = ""
        ''' <summary>
        ''' Die Email-Adresse des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_Mail As String = ""
        ''' <summary>
        ''' Die Email-Signatur des Bearbeiters bei der Partnerfirma
        ''' </summary>
        Public Property User_SignatureTag As String = ""
#Region "Dokumente"
        ''' <summary>
        ''' Dokument - die Dokumentnummer bei der Partnerfirma
        ''' </summary>
        Public Property Document_Number As String = ""
        ''' <summary>
        ''' Dokument - die Sammelrechnungsnummer für mehrere Sammelrechnungen bei der Partnerfirma
        ''' </summary>
        Public Property Document_CollectiveBillNumber As String = ""
        ''' <summary>
        ''' Dokument - Datum des Dokumentes bei der Partnerfirma
        ''' </summary>
        Public Property Document_Date As String = ""
        ''' <summary>
        ''' Dokument - Kundennummer bei der Partnerfirma
        ''' </summary>
        Public Property Document_CustomerNumber As String = ""
        ''' <summary>
        ''' Dokument - Datum des Dokumentes bei unserer Partnerfirma (DeliveryPeriodeStartDate, DeliveryPeriodeEndDate)
        ''' </summary>
        Public Property Document_CustomerDate As String = ""
        ''' <summary>
        ''' Dokument - die Dokumentnummer von Freitext
        ''' </summary>
        Public Property Document_DocumentNumberFree As String = ""

        ''' <summary>
        ''' Dokument - die Dokumentenart bei der Partnerfirma
        ''' </summary>
        Public Property Document_Type As String = ""

        ''' <summary>
        ''' Dokument - PaypalPlusPaymentReference bei der OnlineZahlung der Partnerfirma
        ''' </summary>
        Public Property Document_PaypalPlusDocumentReference As String = ""

        ''' <summary>
        ''' Dokument - Tab_PaymentPractice_HeadText bei der Partnerfirma
        ''' </summary>
        Public Property Document_PaymentPractice_HeadText As String = ""
        ''' <summary>
        ''' Dokument - Tab_PaymentPractice_HeadText bei der Partnerfirma
        ''' </summary>
        Public Property DocumentHeaderText As String = String.Empty
        ''' <summary>
        ''' Dokument Kopfdaten bei dieser Partnerfirma, Standard
        ''' </summary>
        Public Property DocumentHeader As clsPersonalizedOutput_Document_PaymentPractice_Headtext = Nothing
        ''' <summary>
        ''' Dokument - Source des Dokumentes bei der Partnerfirma
        ''' </summary>
        Public Property Document_Agent As String = ""
        ''' <summary>
        ''' Dokument - AgreementNumber des Dokumentes bei der Partnerfirma
        ''' </summary>
        Public Property Document_AgreementNumber As String = ""
        ''' <summary>
        ''' Dokument - netSum (BrutSum) des Dokumentes bei der Partnerfirma
        ''' </summary>
        Public Property Document_OpenSum As String = ""
        ''' <summary>
        ''' Dokument - die fälligkeitsDatum in der Vergangenheit bei der Partnerfirma
        ''' </summary>
        Public Property Document_AktDunningDate As String = ""
        ''' <summary>
        ''' Dokument - die fälligkeitsDatum +5 tage  in der Vergangenheit bei der Partnerfirma
        ''' </summary>
        Public Property Document_AktDunningDatePlus5 As String = ""
        ''' <summary>
        ''' Dokument - die fälligkeitsDatum +7 tage  in der Vergangenheit bei der Partnerfirma
        ''' </summary>
        Public Property Document_AktDunningDatePlus7 As String = ""
        ''' <summary>
        ''' Dokument - die fälligkeitsDatum +14 tage  in der Vergangenheit bei der Partnerfirma
        ''' </summary>
        Public Property Document_AktDunningDatePlus14 As String = ""
#End Region

#Region "Vertragsdaten"

        ''' <summary>
        ''' Der Name des Vertrages bei der Partnerfirma
        ''' </summary>
        Public Property Agreement_Name As String = ""
        ''' <summary>
        ''' Die Vertragsnummer bei der Partnerfirma
        ''' </summary>
        Public Property Agreement_Number As String = ""
        ''' <summary>
        ''' Eine Info zu diesem Vertrag bei der Partnerfirma
        ''' </summary>
        Public Property Agreement_Info As String = ""
        ''' <summary>
        ''' Der Beginn der Vertragslaufzeit
        ''' </summary>
        Public Property Agreement_StartDate As String = ""
        ''' <summary>
        ''' Das Ende der Vertragslaufzeit
        ''' </summary>
        Public Property Agreement_EndDate As String = ""
        ''' <summary>
        ''' Der Stornozeitpunkt.
        ''' </summary>
        Public Property Agreement_Quit As String = ""
        ''' <summary>
        ''' Das Datum des Kündigungseingang, z.B. bei Information der Partner
        ''' </summary>
        Public Property Agreement_QuitDate As String = ""
        ''' <summary>
        ''' Der Bearbeiter dieses Vertragen bei der Partnerfirma
        ''' </summary>
        Public Property Agreement_Agent As String = ""
        ''' <summary>
        ''' Der Vertragsgegenstand
        ''' </summary>
        Public Property Agreement_Object As String = ""
        ''' <summary>
        ''' Die Abrechnungsperiode dieses Vertrages
        ''' </summary>
        Public Property Agreement_BillingMode As String = ""
        ''' <summary>
        ''' Die Vertragsart 
        ''' </summary>
        Public Property Agreement_AgreementMode As String = ""
        ''' <summary>
        ''' Die Bruttosumme in Währung dieses Vertrages (OP beim Partner)
        ''' </summary>
        Public Property Agreement_Sum As String = ""
        ''' <summary>
        ''' Die Netto Bruttosumme in Währung dieses Vertrages (OP beim Partner)
        ''' </summary>
        Public Property Agreement_NetSum As String = ""
        ''' <summary>
        ''' Die Zahlungspraxis (Nummer) dieses Vertrages
        ''' </summary>
        Public Property Agreement_PaymentPractice As String = ""
        ''' <summary>
        ''' Das Staffelungsdatum der Preise dieses Vertrages
        ''' </summary>
        Public Property Agreement_GraduationDate As String = ""
        ''' <summary>
        ''' Die Laufzeit des Vertrages in Monaten
        ''' </summary>
        Public Property Agreement_RunningTime_Month As Short = 0
        ''' <summary>
        ''' Summe dieses Vertrages auf 12 Monate hochgerechnet
        ''' </summary>
        Public Property Agreement_SumPerYear As String = ""
        ''' <summary>
        ''' Netto-Summe dieses Vertrages auf 12 Monate hochgerechnet
        ''' </summary>
        Public Property Agreement_NetSumPerYear As String = ""


#Region "Vertragsdaten - ELTADEX Audio - Parameter"

        ''' <summary>
        ''' Einsatzort bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_Location As String = ""
        ''' <summary>
        ''' Einsatzort bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_Spotlink As String = ""
        ''' <summary>
        ''' ELTADEX Werbepaket bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_Package As String = ""
        ''' <summary>
        ''' Spotlänge bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SpotLength As String = ""
        ''' <summary>
        ''' Spotfrequenz bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SpotFrequency As String = ""
        ''' <summary>
        ''' die Positionen bei dieser Partnerfirma
        ''' </summary>
        Public Property clsPersonalizedOutputPosition As New List(Of clsPersonalizedOutputPosition)
        ''' <summary>
        ''' ELTADEX Contractstart bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SendStartDate As String = ""
        ''' <summary>
        ''' ELTADEX Contractende bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SendEndDate As String = ""
        ''' <summary>
        ''' ELTADEX Contractstart + 28 Tage bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SendStartDatePlus28 As String = ""
        ''' <summary>
        ''' ELTADEX Aktuelle Zeit + 1 Wochen bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_TodayDatePlus7 As String = ""
        ''' <summary>
        ''' ELTADEX Aktuelle Zeit + 2 Wochen bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_TodayDatePlus14 As String = ""
        ''' <summary>
        ''' ELTADEX Aktuelle Zeit + 4 Wochen bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_TodayDatePlus28 As String = ""
        ''' <summary>
        ''' ELTADEX Contractende bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_DocumentEnd As String = ""
        ''' <summary>
        ''' ELTADEX Flatrate bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_Flatrate As String = ""
        ''' <summary>
        ''' ELTADEX gesamte sum pro jahr dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_SumPerYear As String = ""
        ''' <summary>
        ''' ELTADEX gesamte netto-sum pro jahr dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_NetSumPerYear As String = ""
        ''' <summary>
        ''' ELTADEX gesamte sum pro jahr dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_ELTADEX_ObjectBlock As String = ""

#End Region


#Region "Vertragsdaten - DigOOH - Parameter"
        ''' <summary>
        ''' DigOOH - gesamte Summe dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_DIGOOH_Sum_Sum As String = ""
        ''' <summary>
        ''' DigOOH - gesamte NETTO-Summe dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_DIGOOH_NetSum_Sum As String = ""
#End Region

#Region "Vertragsdaten - Artikel"

        ''' <summary>
        ''' Artikel1 Matchcode der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article1_Matchcode As String = ""
        ''' <summary>
        ''' Artikel1 Artikelname der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article1_ArticleDescription1 As String = ""
        ''' <summary>
        ''' Artikel1 Preis der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article1_Price As String = ""

        ''' <summary>
        ''' Artikel2 Matchcode der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article2_Matchcode As String = ""
        ''' <summary>
        ''' Artikel2 Artikelname der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article2_ArticleDescription1 As String = ""
        ''' <summary>
        ''' Artikel2 Preis der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article2_Price As String = ""


        ''' <summary>
        ''' Artikel3 Matchcode der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article3_Matchcode As String = ""
        ''' <summary>
        ''' Artikel3 Artikelname der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article3_ArticleDescription1 As String = ""
        ''' <summary>
        ''' Artikel3 Preis der Position dieses Vertrages bei dieser Partnerfirma
        ''' </summary>
        Public Property Agreement_Article3_Price As String = ""
#End Region

#End Region

#Region "Event Tags"
        ''' <summary>
        ''' Die Start-Datum einer Event bei dieser Partnerfirma
        ''' </summary>
        Public Property Event_StartDate As String = ""
        ''' <summary>
        ''' Das End-Datum einer Event bei dieser Partnerfirma
        ''' </summary>
        Public Property Event_EndDate As String = ""
        ''' <summary>
        ''' Der Titel der Event bei dieser Partnerfirma
        ''' </summary>
        Public Property Event_Title As String = ""
        ''' <summary>
        ''' Der Text der Event bei dieser Partnerfirma
        ''' </summary>
        Public Property Event_Text As String = ""
#End Region

#Region "Ticket Tags"

        ''' <summary>
        ''' Ticket-Id bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_IdKey As String = ""
        ''' <summary>
        ''' Ticket-Title bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_Titel As String = ""
        ''' <summary>
        ''' Ticket-Status bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_State As String = ""
        ''' <summary>
        ''' Ticket-OpeningDate bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_OpeningDate As String = ""
        ''' <summary>
        ''' Ticket-LastEntryDate bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_LastEntryDate As String = ""
        ''' <summary>
        ''' Ticket-LastEntryText bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_LastEntryText As String = ""
        ''' <summary>
        ''' Ticket-LastEntrySource bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_LastEntrySource As String = ""
        ''' <summary>
        ''' Ticket-Link bei dieser Partnerfirma
        ''' </summary>
        Public Property Ticket_Link As String = ""
        ''' <summary>
        ''' Ticket-ProcessTimeDay bei dieser Partnerfirma 
        ''' </summary>
        Public Property Ticket_ProcessTimeDay As String = ""
        ''' <summary>
        ''' Ticket-ProcessTimeHour bei dieser Partnerfirma 
        ''' </summary>
        Public Property Ticket_ProcessTimeHour As String = ""

#End Region

#Region "Pilot Liste Tags"
        ''' <summary>
        ''' Text-Tag Pilotliste bei dieser Partnerfirma
        ''' </summary>
        Public Property PilotList_FreeText As String = ""

        ''' <summary>
        ''' Das Lohnmonatsname Pilot-Liste bei dieser Partnerfirma
        ''' </summary>
        Public Property PilotList_TargetMonthName As String = ""
        ''' <summary>
        ''' Das Lohnjahr Pilot-Liste bei dieser Partnerfirma
        ''' </summary>
        Public Property PilotList_TargetYear As String = ""
        ''' <summary>
        ''' Das Lohnmonatsname Pilot-Liste bei dieser Partnerfirma
        ''' </summary>
        Public Property PilotList_NextMonthSalary As String = ""

        ''' <summary>
        ''' Generiert einen beliebigen THML Block bei dieser Partnerfirma
        ''' </summary>
        Public Property PilotList_HtmlBlock_Calculate As String = ""

#End Region

    End Class
#End Region

End Class
