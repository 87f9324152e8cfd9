Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions
#Region "Global - Statistik"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Lieferschein' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Lieferschein' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Delivery As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Rechnung' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Rechnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Bill As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Gutschrift' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Gutschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Credit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Cash As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse-Retoure' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Kasse-Retoure' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_CashCancellation As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Bestellung' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Bestellung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Booking As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Zahlungseingang' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Zahlungseingang' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_IncomingPayments As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Offene-Posten' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Offene-Posten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_VoucherAccounting As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Vertragsstatistik' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Vertragsstatistik' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_MainAgreement As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Handelsvertretung' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Handelsvertretung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Source_CommercialAgency As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Fakturation' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Herkunft - Fakturation' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Source_Billing As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Netto-Summe' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Netto-Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_NetSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Summe' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Sum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Total-Summe' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Total-Summe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_TotalSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Rohertrag' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Rohertrag' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_GrossProfit As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Menge' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Menge' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Lot As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Agenturprovision' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Agenturprovision' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_AgencyProvision As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertreterprovision' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertreterprovision' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_AgentProvision As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Anzahl' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Anzahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Count As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsstart-Statistik' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsstart-Statistik' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_AgreementStart As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsend-Statistik' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Art - Vertragsend-Statistik' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_AgreementEnd As Text

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Global - Statistik - Unverträgliche Auswahl' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Nachricht für 'Global - Statistik - Unverträgliche Auswahl' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Global_Statistic_InvalidSelection As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Global - Statistik - Fehlende Auswahl' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Nachricht für 'Global - Statistik - Fehlende Auswahl' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Global_Statistic_MissingSelection As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Global' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Global' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_Global As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - % erreicht' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - % erreicht' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_Reached As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Differenz' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Differenz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_Difference As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Januar' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Januar' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_January As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Februar' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Februar' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_February As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - März' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - März' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_March As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - April' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - April' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_April As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Mai' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Mai' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_May As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juni' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juni' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_June As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juli' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Juli' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_July As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - August' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - August' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_August As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - September' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - September' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_September As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Oktober' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Oktober' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_October As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - November' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - November' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_November As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Dezember' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Dezember' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_December As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Gesamt' ein.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Global - Statistik - Beschriftung - Gesamt' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Global_Statistic_Sum As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Lizenzstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Lizenzstatistik' an.")>
    Public Overrides Property Other_Statistic_LicenceStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Artikelstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Artikelstatistik' an.")>
    Public Overrides Property Other_Statistic_ArticleStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Kundenstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Kundenstatistik' an.")>
    Public Overrides Property Other_Statistic_CustomerStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Lieferantstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Lieferantstatistik' an.")>
    Public Overrides Property Other_Statistic_DistributorStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Vertreterstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Vertreterstatistik' an.")>
    Public Overrides Property Other_Statistic_AgentStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Verbandstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Verbandstatistik' an.")>
    Public Overrides Property Other_Statistic_AssociationStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Objektstatistik' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Objektstatistik' an.")>
    Public Overrides Property Other_Statistic_ObjectStatistic As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Kontextmenü 'Spalten auswählen' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Kontextmenü 'Spalten auswählen' an.")>
    Public Overrides Property mnu_Global_Statistic_SelectColumns As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Popup-Menü 'Beleg anzeigen' an.
    ''' </summary>
    <Category("Global_Statistic"), Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Beleg anzeigen' an.")>
    Public Overrides Property mnu_Global_Statistic_StatisticShow_ShowDocument As String


#End Region

#Region "Global - Beleg"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Besuchsadresse' ein.
    ''' </summary>
    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Besuchsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Document_AddressVisitor As TextType

#End Region

End Class
