#Region "Imports"

Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports JalraTor.Style.StyleSheetOptions

#End Region

Partial Public Class StyleSheetOptions

#Region "Menu"

#Region "System"

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_DeleteDoubleWorkflowEntrys As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Pflegen - MwSt.-Satz Pflege von 19% auf 16% und von 7% auf 5%' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Pflegen - MwSt.-Satz Pflege von 19% auf 16% und von 7% auf 5%' aus.")>
    Public Property img_menu_System_DataAdministration_SalesTax16 As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Pflegen - Brutto- Netto Umrechnung aller Artikelpreise laut Eingabeinformation' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Pflegen - Brutto- Netto Umrechnung aller Artikelpreise laut Eingabeinformation' aus.")>
    Public Property img_menu_System_DataAdministration_NetGrossCalculator As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_DocumentSetAgentOrder As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_RestoreDataset As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_SetArticlePictureAsStandard As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_ScaleArticlePicture As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DeleteTempPath As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_BoilerPlate As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Stock As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_SingleUserLicenseBackup As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_SingleUserLicenseRestore As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_SingleUserLicenseShrink As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_SingleUserLicenseUpdate As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_MORE As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Magento-Shop' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Magento-Shop' aus.")>
    Public Property img_menu_System_Interface_MagentoShop As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - CS Messe-Server' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - CS Messe-Server' aus.")>
    Public Property img_menu_System_Interface_TradeShow As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Export zu CS Messe-Server' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Export zu CS Messe-Server' aus.")>
    Public Property img_menu_System_Interface_TradeShow_Export As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Import zu CS Messe-Server' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Import zu CS Messe-Server' aus.")>
    Public Property img_menu_System_Interface_TradeShow_Import As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - DATANORM' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - DATANORM' aus.")>
    Public Property img_menu_System_Interface_Datanorm As Image

#End Region

#Region "Zusatzanwendungen"

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zusatzanwendungen - Kasse' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zusatzanwendungen - Kasse' aus.")>
    Public Property img_menu_AdditionalApplication_CashRegister As Image

#End Region

#Region "Info / Service"

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Über OfficePortale.net' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Über OfficePortale.net' aus.")>
    Public Property img_menu_Help_Info As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Versionsinfo' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Versionsinfo' aus.")>
    Public Property img_menu_Help_Versioninfo As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Support' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Support' aus.")>
    Public Property img_menu_Help_Support As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'PLATZHALTER' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'PLATZHALTER' aus.")>
    Public Property img_menu_DefaultIcon As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Kurzanleitungen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Kurzanleitungen' aus.")>
    Public Property img_menu_Help_QuickStartGuide As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Erklärvideo - VoIP' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Info/Service - Erklärvideo - VoIP' aus.")>
    Public Property img_menu_Help_ExplainerVideos_VoIP As Image

#End Region

#Region "Beleg"

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg - Aufrufen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg - Aufrufen' aus.")>
    Public Property img_menu_DocumentShow As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Angebot - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Angebot - Direkt' aus.")>
    Public Property img_menu_DocumentToOfferingDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Angebot - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Angebot - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToOfferingEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Auftrag - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Auftrag - Direkt' aus.")>
    Public Property img_menu_DocumentToOrderDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Auftrag - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Auftrag - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToOrderEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Lieferschein - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Lieferschein - Direkt' aus.")>
    Public Property img_menu_DocumentToDeliveryDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Lieferschein - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Lieferschein - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToDeliveryEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Rechnung - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Rechnung - Direkt' aus.")>
    Public Property img_menu_DocumentToBillDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Rechnung - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Rechnung - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToBillEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in A-Konto Rechnung - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in A-Konto Rechnung - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToAAccountBillEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Gutschrift - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Gutschrift - Direkt' aus.")>
    Public Property img_menu_DocumentToCreditDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Gutschrift - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Gutschrift - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToCreditEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - als Retoure - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - als Retoure - Direkt' aus.")>
    Public Property img_menu_DocumentToRetoureDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - als Retoure - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - als Retoure - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToRetoureEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Bestellung - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Bestellung - Direkt' aus.")>
    Public Property img_menu_DocumentToBookingDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Bestellung - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Bestellung - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToBookingEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Anfrage - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Anfrage - Direkt' aus.")>
    Public Property img_menu_DocumentToRequestDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Anfrage - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Anfrage - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToRequestEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Provisionsabrechnung - Direkt' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Provisionsabrechnung - Direkt' aus.")>
    Public Property img_menu_DocumentToCommissionSettlementDirect As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Provisionsabrechnung - mit Nachbearbeitung' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Belegübernahme - in Provisionsabrechnung - mit Nachbearbeitung' aus.")>
    Public Property img_menu_DocumentToCommissionSettlementEdit As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg als gedruckt kennzeichnen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg als gedruckt kennzeichnen' aus.")>
    Public Property img_menu_SetInprintDate_True As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket für Beleg anzeigen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket für Beleg anzeigen' aus.")>
    Public Property img_menu_Document_ShowTicket As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg als nicht gedruckt kennzeichnen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg als nicht gedruckt kennzeichnen' aus.")>
    Public Property img_menu_SetInprintDate_False As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Kopie anzeigen (PDF)' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Kopie anzeigen (PDF)' aus.")>
    Public Property img_menu_CopyPdf As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Archivieren' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Archivieren' aus.")>
    Public Property img_menu_archiv_add As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Archivieren und versenden' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Archivieren und versenden' aus.")>
    Public Property img_menu_archiv_add_send As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Als Mail-Anhang versenden' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Als Mail-Anhang versenden' aus.")>
    Public Property img_menu_mail_attachment_send As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail öffnen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail öffnen' aus.")>
    Public Property img_menu_mail_open As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail beantworten' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail beantworten' aus.")>
    Public Property img_menu_mail_answer As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail weiterleiten' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'E-Mail weiterleiten' aus.")>
    Public Property img_menu_mail_transfer As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Scanner' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Scanner' aus.")>
    Public Property img_menu_scan As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Speichhern' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Speichhern' aus.")>
    Public Property img_menu_save As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datei öffnen' aus.
    ''' </summary>
    <Category("Menu")>
    <Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Datei öffnen' aus.")>
    Public Property img_menu_file_open As Image

#End Region

#End Region

End Class
