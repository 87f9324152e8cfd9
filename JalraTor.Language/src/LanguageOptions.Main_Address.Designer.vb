Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "iLanguage Designer"

#Region "Main_Address"

#Region "Main_Address - Main_Address List - ListView"

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Nachname' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Lastname As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Vorname' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Firstname As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Titel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Title As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - PLZ' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Postcode As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_City As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ort (mit Zusatz)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_CitySearchEntry As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Ortsteil' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_District As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Straße' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Street As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Hausnummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_HouseNumber As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Hausnummerzusatz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_HouseNumberAddOn As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Standard Telefon' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Standard_Phone As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Standard Telefax' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Standard_Fax As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Standard Handy' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Standard_Mobile As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Standard E-Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Standard_EMail As String

    <Category("Main_Address"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Adresse - Standard Internet' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Address_Standard_Internet As String

#End Region

#Region "Main_Address - Message DirectShow"

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Plausibilitätsprüfung - Rechnungsadresse - Rechnung per Mail - fehlgeschlagen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_BillingAddress_Plausibility_Invoicing_Mail As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht ein für 'Haupt - Adresse - Kurzeingabe - Fehlende Auswahl der Adress-Identifikation' ein" & vbCrLf &
                                            "Platzhalter #return# - für Umbruch."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_FastInput_MainIdentifierNotSelect As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Kunde - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Customer As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Lieferant - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Distributor As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Vertreter - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Agent As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Verband - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Association As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Mitarbeiter - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_User As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Hersteller - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Producer As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Objekt - Bereits Vorhanden' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch | #feld# - für Felder die zur Überprüfung genutzt werden | #ds# - für Datensätze die übereinstimmen"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Address_Exist_Object As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen' ein." & vbCrLf &
                                            "#return# für Umbruch" & vbCrLf &
                                            "#anzereignisse# für Anzahl der Ereignisse" & vbCrLf &
                                            "#anzbelege# für Anzahl der Belege"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen - Abfrage Ereignisse übernehmen' ein." & vbCrLf &
                                            "#return# für Umbruch" & vbCrLf &
                                            "#anzereignisse# für Anzahl der Ereignisse"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson_TransferEvent As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen - Letzte Sicherheitsabfrage - OK oder Abbruch' ein." & vbCrLf &
                                            "#return# für Umbruch" & vbCrLf &
                                            "#adresse# für Adresse die neu zugeordnet werden soll" & vbCrLf &
                                            "#haupt# für Matchcode der die ausgewählte Adresse erhalten soll"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson_OkOrCancel As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen - Ereignisse sind nicht übernehmbar, da Haupt-Datensatz kein Kunde' ein." & vbCrLf &
                                            "#return# für Umbruch" & vbCrLf &
                                            "#anzereignisse# für Anzahl der Ereignisse"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson_TransferEvent_Failed As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen - Neuzuordnung abgebrochen' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson_Cancel As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Ansprechpartner einem anderen Haupt-Datensatz zuordnen - Neuzuordnung durchgeführt' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CutAndPaste_ContactPerson_OK As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_Transfer As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen - Datensatzarten stimmen nicht überein' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_TransferInvalid As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen - Transfer aufgrund Auswahl des gleichen Datensatzes abgebrochen' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_Transfer_CancelWihileSameRecord As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen - Letzte Sicherheitsabfrage - OK oder Abbruch' ein." & vbCrLf &
                                            "#return# für Umbruch" & vbCrLf &
                                            "#hauptalt# für Matchcode des Ursprungsdatensatz" & vbCrLf &
                                            "#hauptneu# für Matchcode des neu ausgewählten Datensatzes"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_Transfer_OkOrCancel As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen - Transfer abgebrochen' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_Transfer_Cancel As String

    <Category("Main_Address"), Description("Hier geben Sie die Nachricht für 'Haupt - Adresse - Datensatz zusammenführen - Transfer durchgeführt' ein." & vbCrLf &
                                            "#return# für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_Transfer_OK As String

#End Region

#End Region

#Region "Main_Object"

    <Category("Main_Address"), Description("Hier geben Sie die Frage für 'Haupt - Objekte - Daten unter Optionen beim Kopieren des Artikels mitkopieren' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Object_Copy As String

#End Region

#Region "Message"

    <Category("Main_Address"), Description("Hier geben Sie die Frage für 'Haupt - Adresse - Fehlende Kommunikations-Art' ein." & vbCrLf &
                                            "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainAddress_CommunicationTypeFailed As String

#End Region

#Region "Main_Address_Communication"

#Region "Main_Address_Communication"

    Private _lbl_Main_Address_Communication_Type As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Kommunikations-Type' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_Type As Text
        Get
            Return _lbl_Main_Address_Communication_Type
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_Type = value
        End Set
    End Property

    Private _lbl_Main_Address_Communication_State As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Land' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_State As Text
        Get
            Return _lbl_Main_Address_Communication_State
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_State = value
        End Set
    End Property

    Private _lbl_Main_Address_Communication_Description As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_Description As Text
        Get
            Return _lbl_Main_Address_Communication_Description
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_Description = value
        End Set
    End Property

    Private _lbl_Main_Address_Communication_Prefix As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Vorwahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_Prefix As Text
        Get
            Return _lbl_Main_Address_Communication_Prefix
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_Prefix = value
        End Set
    End Property

    Private _lbl_Main_Address_Communication_Hookup As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_Hookup As Text
        Get
            Return _lbl_Main_Address_Communication_Hookup
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_Hookup = value
        End Set
    End Property

    Private _lbl_Main_Address_Communication_HookupShow As Text

    <Category("Main_Address_Communication"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss-Anzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Address_Communication_HookupShow As Text
        Get
            Return _lbl_Main_Address_Communication_HookupShow
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Main_Address_Communication_HookupShow = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
