' Decides, for one kind of menu entry, whether that entry should be added to the menu, returning
' True to show it and False to hide it. The single shared function reads everything it needs from
' the clsMenuSettings passed in: the licence module flags, the licence number tested through the
' mdlConst checks, the admin and single-user flags and the user's workflow settings. It also reads
' whether a debugger is attached. Every entry starts out visible, and only the cases that assign
' or return can narrow that, so a kind with an empty case, or with no case at all, stays visible.
' Report kinds leave through early Returns, and every other kind goes through the single Return at
' the end. One case calls GetMenuStruct from the same partial class, so that parent entry's answer
' depends on what that method yields.
Imports JalraTor.Classes.Licence
Imports JalraTor.Shared
Imports JalraTor.Shared.CSLanguage.CSLanguageHelper
Imports JalraTor.Shared.SharedStructure

Partial Public Class CSMenu
    Inherits ToolStripMenuItem

    ''' <summary>
    ''' Shared, so callers need no CSMenu instance. MenuType picks the case, and MenuSettings
    ''' supplies the licence data and user settings. When MenuSettings or its licence authority is
    ''' Nothing, the function returns False before any case is looked at, and that holds even for
    ''' kinds that would otherwise be unconditionally visible.
    ''' </summary>
    Public Shared Function DoAppendMenuItem(MenuType As MenuItemType_Enum, ByVal MenuSettings As clsMenuSettings) As Boolean

        ' Starts True so that a kind with an empty Case body is shown. The Select has no Case
        ' Else, so an enum value with no Case is also shown. Only cases that assign or return can
        ' hide an entry, which means a newly added Case left without an assignment is visible for
        ' every licence.
        Dim cReturn As Boolean = True

        ' The form "X Is Nothing = False" is read as (X Is Nothing) = False, which is a
        ' not-Nothing test. Because of AndAlso, clsLicenceAuthority is read only when MenuSettings
        ' exists, so this condition itself cannot fail on a missing MenuSettings.
        If MenuSettings Is Nothing = False AndAlso MenuSettings.clsLicenceAuthority Is Nothing = False Then
            ' A shorter local name for the licence authority used by most cases below. The two
            ' cases for eBay categories and orders and for EDIFACT read
            ' MenuSettings.clsLicenceAuthority directly instead.
            Dim clsLicenceAuthority As CSStructure.clsLicenceAuthority = MenuSettings.clsLicenceAuthority
            ' Each Case either assigns cReturn, returns at once, or does nothing and keeps True.
            ' VB runs only the first matching Case and never falls through, so a kind listed in
            ' two Case clauses would take only the earlier one.
            Select Case MenuType
                Case MenuItemType_Enum.Unknown
                    ' Unknown is hidden whenever settings are present. With settings absent, the
                    ' Else branch at the bottom hides it as well, so Unknown never yields True.
                    cReturn = False


                '########################################
                '# Masterdaten #
                '#############

                'Masterdaten
                Case MenuItemType_Enum.MasterData


                'Kunden
                Case MenuItemType_Enum.MasterData_Customer
                    ' Each master data kind maps to exactly one module flag, and the entry's
                    ' visibility equals that flag. For example, ModuleDataCustomer False hides the
                    ' customer entry. The MasterData parent above has no test, so it stays True
                    ' even when every flag in this group is False.
                    cReturn = clsLicenceAuthority.ModuleDataCustomer

                'Verteiler
                Case MenuItemType_Enum.MasterData_Distributor
                    ' Same one-flag rule: the distributor entry follows ModuleDataDistributor
                    ' alone.
                    cReturn = clsLicenceAuthority.ModuleDataDistributor


                'Vertreter
                Case MenuItemType_Enum.MasterData_Agent
                    ' The agent entry follows ModuleDataAgent alone.
                    cReturn = clsLicenceAuthority.ModuleDataAgent


                'Vereine
                Case MenuItemType_Enum.MasterData_Association
                    ' The association entry follows ModuleDataAssociation alone.
                    cReturn = clsLicenceAuthority.ModuleDataAssociation


                'User
                Case MenuItemType_Enum.MasterData_User
                    ' The user entry follows ModuleDataUser alone.
                    cReturn = clsLicenceAuthority.ModuleDataUser


                'Produzent
                Case MenuItemType_Enum.MasterData_Producer
                    ' The producer entry follows ModuleDataProducer alone.
                    cReturn = clsLicenceAuthority.ModuleDataProducer


                'Artikel
                Case MenuItemType_Enum.MasterData_Article
                    ' The same ModuleDataArticle flag also gates the article input kind further
                    ' down. The search parent and its two search kinds between these cases have no
                    ' test and stay True.
                    cReturn = clsLicenceAuthority.ModuleDataArticle

                'Such
                Case MenuItemType_Enum.MasterData_Search

                'Haupt
                Case MenuItemType_Enum.MasterData_Search_Main


                'Artikel
                Case MenuItemType_Enum.MasterData_Search_Article


                'Artikel
                Case MenuItemType_Enum.MasterData_ArticleInput
                    ' Article input reuses ModuleDataArticle, so it shows and hides together with
                    ' the Article entry above.
                    cReturn = clsLicenceAuthority.ModuleDataArticle


                'Shop
                Case MenuItemType_Enum.MasterData_Shop
                    ' On Booleans, Or evaluates all five flags and yields True if any of them is
                    ' set. For example, only ModuleShop3 True gives True, and all five False gives
                    ' False. The two shop sub-kinds below repeat the same five-flag expression, so
                    ' all three shop entries always share one answer.
                    cReturn = clsLicenceAuthority.ModuleShop1 Or
                              clsLicenceAuthority.ModuleShop2 Or
                              clsLicenceAuthority.ModuleShop3 Or
                              clsLicenceAuthority.ModuleShop4 Or
                              clsLicenceAuthority.ModuleShop5


                'Shop - Customer-Login
                Case MenuItemType_Enum.MasterData_Shop_CustomerLogin
                    ' This is the identical five-flag test. The customer-login entry appears
                    ' exactly when the Shop parent does.
                    cReturn = clsLicenceAuthority.ModuleShop1 Or
                              clsLicenceAuthority.ModuleShop2 Or
                              clsLicenceAuthority.ModuleShop3 Or
                              clsLicenceAuthority.ModuleShop4 Or
                              clsLicenceAuthority.ModuleShop5


                'Shop - Warenkorbanzeige Infos
                Case MenuItemType_Enum.MasterData_Shop_ShoppingCart
                    ' This is again the identical five-flag test, so the shopping-cart entry
                    ' matches the Shop parent and the customer-login entry.
                    cReturn = clsLicenceAuthority.ModuleShop1 Or
                              clsLicenceAuthority.ModuleShop2 Or
                              clsLicenceAuthority.ModuleShop3 Or
                              clsLicenceAuthority.ModuleShop4 Or
                              clsLicenceAuthority.ModuleShop5


                'CTI
                Case MenuItemType_Enum.MasterData_CTI
                    ' CTI needs both ModulePhone and ModuleCTI. Phone True with CTI False hides
                    ' it, and both True shows it.
                    cReturn = clsLicenceAuthority.ModulePhone And
                              clsLicenceAuthority.ModuleCTI


                'Anruflisten
                Case MenuItemType_Enum.MasterData_CallList,
                     MenuItemType_Enum.MasterData_MakeCall
                    ' The call list and make-call kinds need phone without CTI, which is the
                    ' opposite CTI condition to the entry above. So with ModulePhone True, either
                    ' CTI is shown or these two are, never both. ModulePhone False hides all
                    ' three.
                    cReturn = clsLicenceAuthority.ModulePhone And
                              Not clsLicenceAuthority.ModuleCTI


                'Anruflisten
                Case MenuItemType_Enum.MasterData_CallList_Archive
                    ' The archive adds an attached debugger to the call list test, so no licence
                    ' setting alone can show it. Even with phone True and CTI False, it appears
                    ' only in a debug session.
                    cReturn = clsLicenceAuthority.ModulePhone And
                              Not clsLicenceAuthority.ModuleCTI And
                              System.Diagnostics.Debugger.IsAttached


                'Dokumente 
                Case MenuItemType_Enum.MasterData_DocumentExtern
                    ' The external documents parent shows when billing or commercial agency is
                    ' licensed. Each child below tests only one of the two. With billing only, for
                    ' example, the parent, Booking and Billing show while the three commercial
                    ' agency kinds are hidden.
                    cReturn = clsLicenceAuthority.ModuleBilling Or
                              clsLicenceAuthority.ModuleCommercialAgency


                'Buchung 
                Case MenuItemType_Enum.MasterData_DocumentExtern_Booking
                    ' Booking depends on ModuleBilling alone, whatever the commercial agency flag
                    ' is.
                    cReturn = clsLicenceAuthority.ModuleBilling


                'Rechnung 
                Case MenuItemType_Enum.MasterData_DocumentExtern_Billing
                    ' Billing uses the same single flag as Booking, so the two always agree.
                    cReturn = clsLicenceAuthority.ModuleBilling


                'Auftrag
                Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgency
                    ' Order, order-without-article and its batch processing all depend on
                    ' ModuleCommercialAgency alone, so these three always share one answer.
                    cReturn = clsLicenceAuthority.ModuleCommercialAgency


                'GewerbeDocument ohne Artikel
                Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle
                    ' This is the same flag as the order entry above.
                    cReturn = clsLicenceAuthority.ModuleCommercialAgency


                'Sammelverarbeitung GewerbeDocument ohne Artikel
                Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing
                    ' The batch variant is not treated more strictly than the single-document
                    ' entry; it needs only the same module flag.
                    cReturn = clsLicenceAuthority.ModuleCommercialAgency


                'Events extern
                Case MenuItemType_Enum.MasterData_EventExtern


                'Objekt
                Case MenuItemType_Enum.MasterData_Object

                '########################################
                '# Berichte #
                '####################### 


                'Berichte
                Case MenuItemType_Enum.Report


                'Berichte erstellen
                Case MenuItemType_Enum.Report_Main,
                     MenuItemType_Enum.Report_LabelMain,
                     MenuItemType_Enum.Report_Action,
                     MenuItemType_Enum.Report_DocumentReport,
                     MenuItemType_Enum.Report_Document,
                     MenuItemType_Enum.Report_LabelDocument,
                     MenuItemType_Enum.Report_DunningLetter,
                     MenuItemType_Enum.Report_ProvisionReport,
                     MenuItemType_Enum.Report_Constant,
                     MenuItemType_Enum.Report_LabelConstant,
                     MenuItemType_Enum.Report_MainAgreement,
                     MenuItemType_Enum.Report_CashRegisterReport,
                     MenuItemType_Enum.Report_CashRegister,
                     MenuItemType_Enum.Report_Meeting,
                     MenuItemType_Enum.Report_ArticleBooking
                    ' Any one of the six master data modules unlocks the whole report list in this
                    ' Case. Or evaluates every operand. With only ModuleDataUser True the value is
                    ' True; with all six False, every report kind listed here is hidden.
                    Dim cReportReturn As Boolean = clsLicenceAuthority.ModuleDataCustomer Or clsLicenceAuthority.ModuleDataDistributor Or
                                                   clsLicenceAuthority.ModuleDataAgent Or clsLicenceAuthority.ModuleDataAssociation Or clsLicenceAuthority.ModuleDataUser Or clsLicenceAuthority.ModuleDataProducer
                    ' Only the two cash register reports and the meeting report narrow the shared
                    ' value; the other report kinds return it unchanged.
                    If MenuType = MenuItemType_Enum.Report_CashRegisterReport Or MenuType = MenuItemType_Enum.Report_CashRegister Then
                        ' AndAlso skips the cash test when no data module is licensed. For
                        ' example, data modules on, CountCashLicense 0 and ModuleCash True gives
                        ' True. With the count 0 and ModuleCash False the result is False, even
                        ' though data modules are licensed. Any count of 1 or more is enough on
                        ' its own.
                        Return cReportReturn AndAlso (clsLicenceAuthority.CountCashLicense > 0 Or clsLicenceAuthority.ModuleCash)
                    End If
                    ' The meeting report is the only report kind tied to the calendar module.
                    If MenuType = MenuItemType_Enum.Report_Meeting Then
                        ' With data modules on but ModuleCalendar False, the meeting report is
                        ' hidden while every other report in this list stays visible.
                        Return cReportReturn AndAlso clsLicenceAuthority.ModuleCalendar
                    End If
                    ' This Return exits here, so report kinds never reach the final Return, and
                    ' the initial True in cReturn goes unused for them. The Report parent has its
                    ' own empty Case and is not in this list, so it stays True even when all six
                    ' data modules are off.
                    Return cReportReturn

                '########################################
                '# TextProcessing #
                '#############

                'TextProcessing
                Case MenuItemType_Enum.TextProcessing

                'TextProcessing - Main

                Case MenuItemType_Enum.TextProcessing_Main

                '########################################
                '# Basiseinstellungen #
                '#########################

                'Basiseinstellungen
                Case MenuItemType_Enum.BaseSetting


                'Lizenzierungs Administration
                Case MenuItemType_Enum.BaseSetting_Licence


                'Lizenzierungs Administration
                Case MenuItemType_Enum.BaseSetting_Licence_StatisticMap


                'Ablaufsteuerung
                Case MenuItemType_Enum.BaseSetting_Workflow


                'Konstanten
                Case MenuItemType_Enum.BaseSetting_Constant


                'Standard-Konstanten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes


                'Anrede
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation


                'Terminarten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType


                'Kommunikationsarten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType


                'Personenarten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType


                'Produktarten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType


                'Mengeneinheiten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit


                'Hauptarten
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType


                'Artikel-Aufschlag
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance


                'Artikel-Agenturprovision
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency


                'Artikel-Vertreterprovision
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent


                'Sortimente
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment
                    ' Assortments are shown only for the IsBrarinoA licence number or under a
                    ' debugger. They are the only MainTypes constant with any condition. The
                    ' others in this group stay visible.
                    cReturn = mdlConst.IsBrarinoA(MenuSettings.LicenseNumber) Or System.Diagnostics.Debugger.IsAttached


                'Organisationskonstanten
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes


                'Dokumenthinweise
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote


                'Baussteintexte
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText


                'Bemerkungen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment


                'Kostenstellen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre


                'Verpackungen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container


                'Lieferkonditionen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition


                'Steuersätze
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax


                'Projekte
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project


                'Saisons
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison


                'Verkaufsarten
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType

                'Verkaufshilfen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale

                'Versand
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch

                'Materialgruppe
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup

                'Zahlungsweisen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice


                'Zolltarifnummer
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber

                'FAS-Kontenstamm
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount

                'Bonus-Boilerplate
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate

                'Organisationen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral


                'Abteilungen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department


                'Branchen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade


                'Funktionen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function


                'Gruppen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group


                'Lagerorte
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock


                'Selektionen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection


                'Ferien Gruppen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup


                'Druck-Hintergrundbilder
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage


                'Serienbriefvorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate


                'Touren
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour


                'Variant-Typen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType

                'Varianten
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant

                'Newsletter-Blacklist
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList

                'Newsletter-Whitelist
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList


                'Tickettypen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType

                'Produktionsmittel
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction

                ' Work steps have no test, like the other general organisation constants around
                ' them, so the entry is visible to every licence.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps

                'Rechtlich
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate


                'Geschäftsbedingungen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions


                'Datenschutzhinweise
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo


                'Rechtsformen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm


                'Impressum
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint


                'Kontaktinformationen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo


                'Hotline
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo


                'Widerrufsbelehrungen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal


                'Versandhinweise
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo


                'Texte
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text


                'Bilder
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image


                'Shop Startvorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate


                'GoogleShop Kategorie
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory


                'Ladenzeilen Kategorien
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory


                'Ebay Kategorien
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory


                'Geo-Vorgaben
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault


                'Staat
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State


                'Bundesland
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState


                'Sprache
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language


                'Währung
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency


                'Postleitzahl - Landkreis
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties


                'Postleitzahl - Regierungsbezirk
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict

                'Postleitzahl - Stadt
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity


                'Postleitzahl - Strasse
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet


                'Bank
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank


                'Vorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_Templates


                'E-Mail-Vorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Mail


                'Termin-Vorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Event


                'Memo-Vorlagen
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Memo


                'CTI-Konstanten
                Case MenuItemType_Enum.BaseSetting_Constant_Cti


                'CTI-Soundfiles
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile


                'CTI-Feiertage
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday


                'CTI-Gruppenzuordnung
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Group


                'CTI-Durchwahl
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection


                'Konstanten speichern
                Case MenuItemType_Enum.BaseSetting_ConstantSave

                '########################################
                '# System #
                '#############

                'System
                Case MenuItemType_Enum.System


                'System - Kontrolle
                Case MenuItemType_Enum.System_Control


                'System - Kontrolle - Abrechnung
                Case MenuItemType_Enum.System_Control_Billing


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments_Reserve_SEPA


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA_Edit


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments_Import_sFirm,
                    MenuItemType_Enum.System_Control_IncomingPayments_Import_ProfiCash
                    ' The sFirm and ProfiCash imports share one test: IsCS, IsAlleTiaGroup or
                    ' IsAlbevio, or a debugger.
                    cReturn = mdlConst.IsCS(MenuSettings.LicenseNumber) Or
                                mdlConst.IsAlleTiaGroup(MenuSettings.LicenseNumber) Or
                                mdlConst.IsAlbevio(MenuSettings.LicenseNumber) Or System.Diagnostics.Debugger.IsAttached


                'System - Kontrolle - Eingangszahlungen
                Case MenuItemType_Enum.System_Control_IncomingPayments_Import_DATEV
                    ' The DATEV import accepts the same licences as the entry above except
                    ' IsAlleTiaGroup. A AlleTiaGroup licence therefore sees the sFirm and
                    ' ProfiCash imports but not DATEV when no debugger is attached.
                    cReturn = mdlConst.IsCS(MenuSettings.LicenseNumber) Or
                              mdlConst.IsAlbevio(MenuSettings.LicenseNumber) Or
                                System.Diagnostics.Debugger.IsAttached

                'System - Kontrolle - Management
                Case MenuItemType_Enum.System_Control_Management

                'System - Kontrolle - Mahnwesen
                Case MenuItemType_Enum.System_Control_Dunning

                'System - Kontrolle - Verarbeitung
                Case MenuItemType_Enum.System_Control_Invoicing


                'Laufende Verarbeitung
                Case MenuItemType_Enum.System_RunningProcessing


                'Dokumente
                Case MenuItemType_Enum.System_RunningProcessing_AgencyMarkBillAsPayed


                'Dokumente
                Case MenuItemType_Enum.System_RunningProcessing_Documents


                'Auftragsrückstände
                Case MenuItemType_Enum.System_RunningProcessing_OrderArrears


                'Artikel-Inventur
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory


                'Artikel-Inventur - Leingabe
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_Input


                'Artikel-Inventur - Vorschub-Inventur verarbeiten
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory


                'Eingangszahlungen
                Case MenuItemType_Enum.System_RunningProcessing_IncomingPayments


                'Termineingabe
                Case MenuItemType_Enum.System_RunningProcessing_EventEntry


                'Laufende Änderungen
                Case MenuItemType_Enum.System_RunningChanges


                'Kennzeichnung
                Case MenuItemType_Enum.System_RunningChanges_Marking

                'Artikel - Internetinformationen
                Case MenuItemType_Enum.System_RunningChanges_ArticleInternetInfo


                'Artikel - Skontofrei
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForCashDiscount


                'Artikel - Minderungsfrei
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForReduction


                'Artikel - Mehrungsfrei
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForAddition


                'Artikel - Rohertragsfaktor
                Case MenuItemType_Enum.System_RunningChanges_Article_HandlingOfGoodsFactor


                'Artikel - Preis
                Case MenuItemType_Enum.System_RunningChanges_Article_Price


                'Artikel - Steuerung
                Case MenuItemType_Enum.System_RunningChanges_Article_SalesTax


                'Artikel - Bestellhinweis
                Case MenuItemType_Enum.System_RunningChanges_Article_ReorderLevel


                'Artikel - Vorzugsbestellmenge
                Case MenuItemType_Enum.System_RunningChanges_Article_PreferentialOrderSize


                'MatchCode
                Case MenuItemType_Enum.System_RunningChanges_MainMatchCode


                'Hauptart
                Case MenuItemType_Enum.System_RunningChanges_MainType


                'Gruppen
                Case MenuItemType_Enum.System_RunningChanges_Group


                'Branche
                Case MenuItemType_Enum.System_RunningChanges_Trade


                'Tour
                Case MenuItemType_Enum.System_RunningChanges_Tour


                'Kategorie 
                Case MenuItemType_Enum.System_RunningChanges_Category


                'To-Do
                Case MenuItemType_Enum.System_RunningChanges_ToDun


                'Steuersätze
                Case MenuItemType_Enum.System_RunningChanges_CalculateSalesTax

                'Selektion
                Case MenuItemType_Enum.System_RunningChanges_Selection

                'Funktion
                Case MenuItemType_Enum.System_RunningChanges_Function

                'Abteilung
                Case MenuItemType_Enum.System_RunningChanges_Department

                'Terminart
                Case MenuItemType_Enum.System_RunningChanges_EventType

                'Verkaufsart
                Case MenuItemType_Enum.System_RunningChanges_PaymentPractice

                'Kunden/Verteiler
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor

                'Kunden/Verteiler - Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Standard

                'Kunden/Verteiler - Kategorie
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Category

                'Kunden/Vertreter
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent

                'Kunden/Vertreter - Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Standard

                'Kunden/Vertreter - Kategorie
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Category

                'Kunden/Verein
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation

                'Kunden/Verein - Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Standard

                'Kunden/Verein - Kategorie
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Category

                'Newsletter 
                Case MenuItemType_Enum.System_RunningChanges_Newsletter

                'Aktenzeichen
                Case MenuItemType_Enum.System_RunningChanges_RecordNumber

                ' The briefcase folder change has no test and keeps the default True.
                Case MenuItemType_Enum.System_RunningChanges_BriefCaseFolder

                'Online-Zugriff
                Case MenuItemType_Enum.System_RunningChanges_OnlineAccess

                'Ablaufsteuerung - Löschung
                Case MenuItemType_Enum.System_RunningDelete


                'Löschung - Artikel - Internetinformationen
                Case MenuItemType_Enum.System_RunningDelete_ArticleInternetInfo


                'Löschung - Terminwiedervorlagen
                Case MenuItemType_Enum.System_RunningDelete_Reminder


                'Löschung - Dokumente
                Case MenuItemType_Enum.System_RunningDelete_Document


                'Löschung - Termine
                Case MenuItemType_Enum.System_RunningDelete_Event


                'Löschung - Hautdaten
                Case MenuItemType_Enum.System_RunningDelete_Main


                'Löschung - Stadt
                Case MenuItemType_Enum.System_RunningDelete_Postcode_City


                'Löschung - Strasse
                Case MenuItemType_Enum.System_RunningDelete_Postcode_Street


                'Löschung - Artikel-Preise - Basispreise
                Case MenuItemType_Enum.System_RunningDelete_Article_BasePrice


                'Löschung - Artikel-Preise - Verkaufspreise
                Case MenuItemType_Enum.System_RunningDelete_Article_SalesPrice


                'Löschung - Mehr
                Case MenuItemType_Enum.System_RunningDelete_MORE
                    ' Only IsBrarinoA decides here. There is no debugger term and no IsCsBLicense
                    ' term, so a debug session on any other licence also hides this delete entry.
                    cReturn = mdlConst.IsBrarinoA(MenuSettings.LicenseNumber)

                'Schnittstellen
                Case MenuItemType_Enum.System_Interface


                'Office
                Case MenuItemType_Enum.System_Interface_Office
                    ' The Office interface follows the user's mail client choice, read through
                    ' UserWorkflow.clsEventLinking.clsAutoEventEMail, and not any licence flag.
                    ' Any selection other than the Outlook enum value hides it. The chain is read
                    ' without Nothing checks, so every link must be set when this kind is asked
                    ' for.
                    cReturn = MenuSettings.UserWorkflow.clsEventLinking.clsAutoEventEMail.MailClientSelection = CSStructure.enumMailSelection.Outlook


                'Haupt-Adressen
                Case MenuItemType_Enum.System_Interface_MainAddress


                'Haupt-Adressen
                Case MenuItemType_Enum.System_Interface_MainAddress2


                'Haupt-Adressen
                Case MenuItemType_Enum.System_Interface_MainAddress3


                'Haupt-Artikel Export
                Case MenuItemType_Enum.System_Interface_MainArticleFromExport


                'Zolltarifnummer
                Case MenuItemType_Enum.System_Interface_CustomsTariffNumber


                'GoogleShopping
                Case MenuItemType_Enum.System_Interface_GoogleShopCategory


                'GoogleShopping
                Case MenuItemType_Enum.System_Interface_ShopRowCategory


                'Bank
                Case MenuItemType_Enum.System_Interface_Bank


                'Postleitzahl - Stadt
                Case MenuItemType_Enum.System_Interface_PostCodeCity


                'Postleitzahl - Strasse
                Case MenuItemType_Enum.System_Interface_PostCodeStreet


                'Outlook-Kontakte-Import
                Case MenuItemType_Enum.System_Interface_OutlookContactImport


                'Haupt - Adressen
                Case MenuItemType_Enum.System_Interface_MainAddress4


                'Haupt-Artikelbilder exportieren
                Case MenuItemType_Enum.System_Interface_ArticleImageExport


                'Ebay-Kategorien
                Case MenuItemType_Enum.System_Interface_EbayCategory,
                    MenuItemType_Enum.System_Interface_EbayOrder
                    ' Both kinds in this Case share one test, the eBay module flag or an attached
                    ' debugger. Without the module, they show only in a debug session.
                    cReturn = MenuSettings.clsLicenceAuthority.ModuleEbay Or System.Diagnostics.Debugger.IsAttached

                ' From this kind down to the fourth article import, the interface kinds have empty
                ' bodies. Each keeps the default True and is offered to every licence that has
                ' settings.
                Case MenuItemType_Enum.System_Interface_ArticleImport1


                ' The postcode interface parent has no test.
                Case MenuItemType_Enum.System_Interface_PostCode


                ' These postcode delete kinds under the interface menu are not licence-bound,
                ' unlike the running-delete kind gated by IsBrarinoA above.
                Case MenuItemType_Enum.System_Interface_PostCode_City_Delete


                ' This kind is untested, the same as the city delete kind before it.
                Case MenuItemType_Enum.System_Interface_PostCode_Street_Delete


                ' The trade show parent and both of its children have empty bodies, so the three
                ' always show together.
                Case MenuItemType_Enum.System_Interface_TradeShow


                Case MenuItemType_Enum.System_Interface_TradeShow_Export


                Case MenuItemType_Enum.System_Interface_TradeShow_Import


                ' This shop interface kind has no module test, unlike the shop master data
                ' entries, which require a shop module.
                Case MenuItemType_Enum.System_Interface_MagentoShop


                ' Each numbered article import and main address kind in this run stays True.
                Case MenuItemType_Enum.System_Interface_ArticleImport2


                Case MenuItemType_Enum.System_Interface_MainAddress5


                Case MenuItemType_Enum.System_Interface_ArticleImport3


                Case MenuItemType_Enum.System_Interface_MainAddress6


                Case MenuItemType_Enum.System_Interface_ArticleImport4


                ' Datanorm is the only article import bound to a module flag. The numbered article
                ' imports above are not.
                Case MenuItemType_Enum.System_Interface_ArticleImport_Datanorm
                    ' With ModuleDatanorm False, this single kind is hidden while the other
                    ' imports stay visible.
                    cReturn = clsLicenceAuthority.ModuleDatanorm


#Region "System - Schnittstellen - Individuelles"

                ' The parent's answer depends on GetMenuStruct, which is called with this same
                ' kind and the same settings. The parent stays True only when that call yields a
                ' sequence that is not Nothing and has at least one item.
                Case MenuItemType_Enum.System_Interface_Individual
                    ' The result is held in a local so that the two tests below work on one call's
                    ' output.
                    Dim cMenuStruct As IEnumerable(Of clsMenuItem) = GetMenuStruct(MenuType, MenuSettings)
                    ' A non-empty result leaves cReturn True through the empty Then part, and
                    ' Nothing or zero items falls into Else. Because of AndAlso, Any is evaluated
                    ' only on a sequence that is not Nothing.
                    If cMenuStruct Is Nothing = False AndAlso cMenuStruct.Any = True Then
                    Else
                        ' If GetMenuStruct returns Nothing or an empty sequence, the
                        ' individual-interface parent is hidden for this licence.
                        cReturn = False
                    End If

                'Ladenzeile
                Case MenuItemType_Enum.System_Interface_Ladenzeile

                'Google-Shopping
                Case MenuItemType_Enum.System_Interface_GoogleShopping

                ' These entries use IsCS or a debugger. Most individual branches below accept
                ' IsCsBLicense instead and ignore a debugger. This one does the reverse.
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau,
                     MenuItemType_Enum.System_Interface_Individual_0000001_CS_Excel,
                     MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_Bayern,
                     MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_l4f
                    ' All five kinds share one answer, so the group's Main entry and its
                    ' sub-entries show or hide together.
                    cReturn = mdlConst.IsCS(MenuSettings.LicenseNumber) Or System.Diagnostics.Debugger.IsAttached

                ' Five kinds share one answer. Either this group's own check or IsCsBLicense is
                ' enough to show them.
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_BAZ,
                     MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder,
                     MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering,
                     MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport
                    ' Most customer-specific branches follow the pattern "own licence check Or
                    ' IsCsBLicense" with no debugger override. Adding a debugger term would make the
                    ' entries appear in every debug session.
                    cReturn = mdlConst.IsWelnedor_0000012A(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' The Main entry and its single sub-entry always agree.
                Case MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec
                    ' This branch follows the same licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0000051(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' Two kinds share one answer. IsCsBLicense alone does not show them.
                Case MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia
                    ' This branch accepts a debugger instead of IsCsBLicense, like the IsCS branch
                    ' above.
                    cReturn = mdlConst.IsObtatia_0000368A(MenuSettings.LicenseNumber) Or System.Diagnostics.Debugger.IsAttached


                ' Three kinds share one answer: the Main entry plus one order and one bill
                ' document kind.
                Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Order,
                     MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Bill
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsIxdaVan(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Main,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Document_Import,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Customer_Import,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ProvisionCare,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Distributor_Import,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Article_Import,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Stock_Import,
                     MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Import_PriceList,
                     MenuItemType_Enum.System_DataAdministration_0001952
                    ' This list includes System_DataAdministration_0001952, so that data
                    ' administration entry follows the same IsSyvibex-or-debugger test as the
                    ' interfaces. IsCsBLicense does not unlock this group.
                    cReturn = mdlConst.IsSyvibex(MenuSettings.LicenseNumber) Or System.Diagnostics.Debugger.IsAttached

                ' This group mixes two RunningChanges entries, the Wolf interfaces and
                ' System_MORE. All of them appear or disappear together for IsBrarinoA or
                ' IsCsBLicense. The related System_RunningDelete_MORE entry checks the Wolf licence
                ' alone.
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_MORE,
                     MenuItemType_Enum.System_RunningChanges_CustomerHelpForSale_MORE,
                     MenuItemType_Enum.System_Interface_Individual_talraTec_Main,
                     MenuItemType_Enum.System_Interface_Individual_talraTec_Document,
                     MenuItemType_Enum.System_Interface_Individual_talraTec_HelpForSaleImageExport,
                     MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanExport,
                     MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanImport,
                     MenuItemType_Enum.System_MORE
                    ' Or evaluates both licence checks. Either one True shows all eight kinds in
                    ' this Case, and a debugger alone shows none of them.
                    cReturn = mdlConst.IsBrarinoA(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer: Main, a document import and a customer export.
                Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Main,
                     MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Document_Import,
                     MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Customer_Export
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0003392(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, the Main entry and two sub-entries.
                Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Main,
                     MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_WM,
                     MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Boso
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsMelrizo_0001145A(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' This data administration kind stands alone in its Case, so its answer is
                ' independent of the interface groups around it.
                Case MenuItemType_Enum.System_DataAdministration_0006442
                    ' A single data administration entry is gated like the customer interfaces, by
                    ' its own licence or IsCsBLicense.
                    cReturn = mdlConst.IsCode0006442(MenuSettings.LicenseNumber) Or mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, covering the Main entry, a customer kind and an
                ' article kind.
                Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Main,
                     MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Customer,
                     MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Article
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0081805(MenuSettings.LicenseNumber) Or mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Four kinds share one answer, the Main entry plus two document kinds and an
                ' article import.
                Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Main,
                     MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Keso_Document,
                     MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_EiElectronics_Document,
                     MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_ArticleImport
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCaldevia_0090089A(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Four kinds share one answer, the Main entry, a customer kind and two document
                ' kinds.
                Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Main,
                     MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Customer,
                     MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Bruckner,
                     MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Nann
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0090694(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, the Main entry plus an order kind and a bill kind.
                Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Main,
                     MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Order,
                     MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Bill
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsLorrevik_0004092A(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Two kinds share one answer, the Main entry and a document import.
                Case MenuItemType_Enum.System_Interface_Individual_0010723_Stein_Main,
                     MenuItemType_Enum.System_Interface_Individual_0010723_Stein_DocumentImport
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsSysaRel(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Two kinds share one answer. There is no debugger term, so debug sessions on
                ' other licences hide both.
                Case MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Document_Import_Gwinner
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsDalrevia_0000382A(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, the Main entry plus a document import and an event
                ' import.
                Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_Main,
                     MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_DocumentImport,
                     MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_EventImport
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0096589(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, the Main entry plus a customer import and a
                ' document import.
                Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_Main,
                     MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_CustomerImport,
                     MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_DocumentImport
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0096067(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' IsRalleRia Or IsCsBLicense. An IsCsBLicense licence therefore sees these three
                ' kinds but not the GDPdU parent, which accepts IsRalleRia only.
                Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_Main,
                     MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleImport,
                     MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleExportGambio
                    ' The same IsRalleRia check also gates the GDPdU parent further down.
                    cReturn = mdlConst.IsRalleRia(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' Three kinds share one answer, the Main entry and two bill document kinds.
                Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Main,
                     MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon,
                     MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0004391(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_Main,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportYatego,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImport,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment,
                     MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution
                    ' Nine kinds share this test, which is the group's own licence check or
                    ' IsCsBLicense. There is no debugger term, so a debug session on an unrelated
                    ' licence hides all nine.
                    cReturn = mdlConst.IsCode0003095(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' Four kinds share one answer, the Main entry plus a customer kind and two
                ' document kinds.
                Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Main,
                     MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Customer,
                     MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document,
                     MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document_Keso
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0000701(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' Two kinds share one answer, the Main entry and an article kind.
                Case MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Main,
                     MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Article
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0003458(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' Two kinds share one answer, the Main entry and a customer import.
                Case MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_Main,
                     MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_CustomerImport
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0095783(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)


                ' Two kinds share one answer, the Main entry and an article customer list.
                Case MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_Main,
                     MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_ArticleCustomerList
                    ' This branch follows the licence-or-IsCsBLicense pattern.
                    cReturn = mdlConst.IsCode0095815(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber)

                ' These TorreRen pilot entries are gated by IsTorriRaGmbH or a debugger, not
                ' by the IsAlleTiaGroup test used for the larger TorreRen list below. A
                ' AlleTiaGroup or IsCsBLicense licence alone does not show them.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Pilot,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEdit,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CustomerWithOpenAgreements

                    ' The blank line inside the Case above does not end the value list. All seven
                    ' pilot entries take this test.
                    ' IsTorriRaGmbH has no licence prefix in the sources, so its check answers False.
                    cReturn = False Or System.Diagnostics.Debugger.IsAttached

                'Provisionsberechnung
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculation,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculationDataClean
                    ' Both commission kinds are fixed to False. No licence, admin flag or debugger
                    ' can show them.
                    cReturn = False

                ' The other TorreRen entries, apart from the pilot group, the two commission
                ' entries, EventImport and PilotEditProvisionMaintenance, are unlocked by this
                ' branch.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Main,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_HistoryExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ObjectExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverduePayments,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionStop,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterList,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Credits,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BillCredits,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_DocumentEndCalculateExport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_AgreementOnClosedObject,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ExistingCustomers,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentPayout,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BackofficeUserImport,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ServerLog,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ObjectsInDistrictsByGroups
                    ' This is the only individual branch that accepts its own licence, IsCsBLicense and
                    ' a debugger together.
                    cReturn = mdlConst.IsAlleTiaGroup(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber) Or
                              System.Diagnostics.Debugger.IsAttached

                ' This kind is kept out of the large list above, so neither IsAlleTiaGroup nor
                ' IsCsBLicense unlocks it.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_EventImport
                    ' It shows only while a debugger is attached, so no licence shows it in a
                    ' normal run.
                    cReturn = System.Diagnostics.Debugger.IsAttached
#End Region

                '####################################
                '# Ablaufsteuerung - Datenverwaltung #
                '############################

                'Ablaufsteuerung - Datenverwaltung
                Case MenuItemType_Enum.System_DataAdministration


                'Steuersätze
                Case MenuItemType_Enum.System_DataAdministration_SalesTax

                'Netto-Brutto-Rechner
                Case MenuItemType_Enum.System_DataAdministration_NetGrossCalculator

                'Doppelte Workfloweinträge löschen
                Case MenuItemType_Enum.System_DataAdministration_DeleteDoubleWorkflowEntrys


                'Standard Artikelbild festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetArticlePictureAsStandard

                'Bild skalieren
                Case MenuItemType_Enum.System_DataAdministration_ScaleArticlePicture

                'Standard Bestand festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetStockAsStandard

                'Bestandsberechnungen auslösen
                Case MenuItemType_Enum.System_DataAdministration_StockCalculationTrigger

                'SEPA - Iban & Bic festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetIbanBic

                ' This list includes an TorreRen entry, PilotEditProvisionMaintenance. It is
                ' gated only by the debugger, not by any of the TorreRen licence tests.
                Case MenuItemType_Enum.System_DataAdministration_Rso,
                     MenuItemType_Enum.System_DataAdministration_DorlazaEvrevoLocationSettings,
                     MenuItemType_Enum.System_DataAdministration_DorlazaSycnLocationLicenseSettings,
                     MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance,
                     MenuItemType_Enum.System_DataAdministration_ExportCity,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_01,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_02,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_03,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_04,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_05,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_06,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_07,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_08,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_09,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_10,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_11,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_12,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_13,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_14,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_15,
                     MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_16,
                     MenuItemType_Enum.System_DataAdministration_Msc,
                     MenuItemType_Enum.System_DataAdministration_tbu,
                     MenuItemType_Enum.System_DataAdministration_IconScale,
                     MenuItemType_Enum.System_DataAdministration_ddr
                    ' Every kind in this list is debug-only. Outside a debugger they are hidden
                    ' whatever the licence, modules or admin flag. This includes the sixteen
                    ' street export kinds, which differ only in their trailing number.
                    cReturn = System.Diagnostics.Debugger.IsAttached

                'Artikel Bruttopreis aus Nettopreis rechnen
                Case MenuItemType_Enum.System_DataAdministration_SetArticleGrossPreisFromNetPrice

                'Artikel Nettopreis aus Bruttopreis rechnen
                Case MenuItemType_Enum.System_DataAdministration_SetArticleNetPreisFromGrossPrice

                'E-Mail-Adresse als Shop-Login übertragen
                Case MenuItemType_Enum.System_DataAdministration_SetMailAddressToShopLogin


                'Dokumente löschen die keinem Kunden mehr zugeordnet sind
                Case MenuItemType_Enum.System_DataAdministration_DeleteDocumentWithoutConnectToCustomer

                'Nebenkosten-Verteilung anstossen
                Case MenuItemType_Enum.System_DataAdministration_SetCostAllocation,
                     MenuItemType_Enum.System_DataAdministration_SetCategoryPriceFrom1To0,
                     MenuItemType_Enum.System_DataAdministration_SetDocumentNotePriceFromAllToNone,
                     MenuItemType_Enum.System_DataAdministration_SetIncomingPaymentTrigger,
                     MenuItemType_Enum.System_DataAdministration_TakeOverDocumentProcedure
                    ' These five maintenance kinds also open for administrators. IsAdmin True
                    ' shows them without a debugger, and IsAdmin False hides them unless a
                    ' debugger is attached.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or MenuSettings.IsAdmin

                'Terminsuchtext festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetEventSearchText

                ' This kind has an empty body and keeps True.
                Case MenuItemType_Enum.System_DataAdministration_SetStockNullToStock

                ' Two data administration kinds share one test.
                Case MenuItemType_Enum.System_DataAdministration_0091029_SetAgreementNumber,
                     MenuItemType_Enum.System_DataAdministration_0091029_SetAgentInAgreement
                    ' There are four routes to True: two licence checks, IsCsBLicense, or a
                    ' debugger. Any one is enough, and Or still calls all three licence checks
                    ' before combining them.
                    cReturn = mdlConst.IsDorlazaOrEvlaZa(MenuSettings.LicenseNumber) Or
                              mdlConst.IsGrapevine(MenuSettings.LicenseNumber) Or
                              mdlConst.IsCsBLicense(MenuSettings.LicenseNumber) Or
                              System.Diagnostics.Debugger.IsAttached

                'Kunde - Neben
                Case MenuItemType_Enum.System_DataAdministration_CustomerSub_SetFirstEntryToStandard

                'Bundesland
                Case MenuItemType_Enum.System_DataAdministration_SetFederalState


                ' From here on, the report copy, address, bank connection and storage tasks have
                ' empty bodies. They stay visible to every licence, unlike the debug-only and
                ' admin-only tasks above.
                Case MenuItemType_Enum.System_DataAdministration_SetReportDocumentCopy


                ' The main address parent and its customer and distributor children are all
                ' untested, so the three always agree.
                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain


                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Customer


                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Distributor


                ' The bill distribution kind keeps the default True.
                Case MenuItemType_Enum.System_DataAdministration_SetAddressBill_DistributionToPost

                'Artikel Bestand festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetArticleStock


                ' The storage-to-bill-position change has no test.
                Case MenuItemType_Enum.System_DataAdministration_ChangeStorageToBillPosWithoutDelivery

                'Bank-Connection als Standard festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionAsStandard

                'Bank-Connection Status festlegen
                Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionState


                ' The delivery-time transfer has no test and keeps True.
                Case MenuItemType_Enum.System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo

                'Temporären Systemordner löschen
                Case MenuItemType_Enum.System_DeleteTempPath

                'Verwaltung der Serien- und Newsletterbriefe
                Case MenuItemType_Enum.System_BoilerPlate

                'Backup desArbeitsplatzes
                Case MenuItemType_Enum.System_SingleUserLicenseBackup,
                    MenuItemType_Enum.System_SingleUserLicenseRestore,
                    MenuItemType_Enum.System_SingleUserLicenseShrink,
                    MenuItemType_Enum.System_SingleUserLicenseUpdate
                    ' The four single-user workstation kinds (backup, restore, shrink, update)
                    ' show only when IsSingleUserLicense is True.
                    cReturn = MenuSettings.IsSingleUserLicense


                ' Remote backup is the complement on licence type, with an extra user condition.
                Case MenuItemType_Enum.System_RemoteLicenseBackup
                    ' It needs a licence that is not single-user and a current user IdKey of zero
                    ' or less. With a multi-user licence, IdKey 0 gives True and IdKey 7 gives
                    ' False. AndAlso reads UserWorkflow only when the licence is not single-user.
                    cReturn = MenuSettings.IsSingleUserLicense = False AndAlso
                        MenuSettings.UserWorkflow.clsMain_User.IdKey <= 0

                'GDPdU
                Case MenuItemType_Enum.System_Interface_GDPDU
                    ' The GDPdU parent is shown only for IsRalleRia, with no debugger or
                    ' IsCsBLicense override.
                    cReturn = mdlConst.IsRalleRia(MenuSettings.LicenseNumber)

                ' The GDPdU export has an empty body, so it answers True even when the GDPdU
                ' parent above is False. The two answers are computed independently.
                Case MenuItemType_Enum.System_Interface_GDPDU_Export

                ' The FAS parent and its four import and export kinds have no test and are offered
                ' to every licence.
                Case MenuItemType_Enum.System_Interface_FAS

                Case MenuItemType_Enum.System_Interface_FAS_Import_Account

                Case MenuItemType_Enum.System_Interface_FAS_Export_Debitor

                Case MenuItemType_Enum.System_Interface_FAS_Export_Booking

                Case MenuItemType_Enum.System_Interface_FAS_Import_DebitorAdjustment

                ' Both EDIFACT kinds share one test.
                Case MenuItemType_Enum.System_Interface_EDIFACT,
                     MenuItemType_Enum.System_Interface_EDIFACT_Import
                    ' They require the EDI module or a debugger. Without the module they appear
                    ' only in debug sessions.
                    cReturn = MenuSettings.clsLicenceAuthority.ModuleEDI Or System.Diagnostics.Debugger.IsAttached


                Case MenuItemType_Enum.System_Design
                    ' Not binds tighter than Or, so this reads IsAttached Or IsDorlazaOrEvlaZa Or
                    ' (Not IsAlleTiaGroup). Every licence outside AlleTiaGroup sees Design. A
                    ' AlleTiaGroup licence sees it only if it is also IsDorlazaOrEvlaZa or a
                    ' debugger is attached.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or mdlConst.IsDorlazaOrEvlaZa(MenuSettings.LicenseNumber) Or Not mdlConst.IsAlleTiaGroup(MenuSettings.LicenseNumber)


                Case MenuItemType_Enum.System_Design_0091029A
                    ' This entry has no Not IsAlleTiaGroup term, so ordinary licences do not see
                    ' it. Only IsDorlazaOrEvlaZa or a debugger shows it.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or mdlConst.IsDorlazaOrEvlaZa(MenuSettings.LicenseNumber)


                ' Standard repeats the Design parent's expression exactly, so Design and Standard
                ' always give the same answer for the same settings.
                Case MenuItemType_Enum.System_Design_Standard
                    cReturn = System.Diagnostics.Debugger.IsAttached Or mdlConst.IsDorlazaOrEvlaZa(MenuSettings.LicenseNumber) Or Not mdlConst.IsAlleTiaGroup(MenuSettings.LicenseNumber)


                Case MenuItemType_Enum.System_Design_Black
                    ' Black lacks the IsDorlazaOrEvlaZa term. A licence that is both IsDorlazaOrEvlaZa
                    ' and in AlleTiaGroup sees Design and Standard but not Black, when no
                    ' debugger is attached.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or Not mdlConst.IsAlleTiaGroup(MenuSettings.LicenseNumber)

                '########################################
                '# Zusätzliche Anwendungen #
                '################################

                'Zusätzliche Anwendungen
                Case MenuItemType_Enum.AdditionalApplication
                    ' The additional applications parent opens for a debugger, a cash licence
                    ' count above zero, or ModuleCash. Count 0 with ModuleCash False hides it
                    ' outside a debugger, and a count of 3 shows it. The cash register child below
                    ' has an empty body and stays True regardless.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or clsLicenceAuthority.CountCashLicense > 0 Or clsLicenceAuthority.ModuleCash

                'Kasse
                Case MenuItemType_Enum.AdditionalApplication_CashRegister


                '########################################
                '# Extras #
                '############################

                'Extras - Hilfe
                Case MenuItemType_Enum.Help


                'Extras - Hilfe - Info
                Case MenuItemType_Enum.Help_Info


                'Versionsinfo
                Case MenuItemType_Enum.Help_Versioninfo


                'Support
                Case MenuItemType_Enum.Help_Support


                '########################################
                '# News #
                '#############

                'News
                Case MenuItemType_Enum.Newsletter
                    ' The newsletter parent needs a debugger or ModuleNewsletter. The Main,
                    ' Protocol and distribution kinds below have no test, so they answer True even
                    ' when this parent is False.
                    cReturn = System.Diagnostics.Debugger.IsAttached Or clsLicenceAuthority.ModuleNewsletter


                'Newsletter
                Case MenuItemType_Enum.Newsletter_Main


                'Protokoll
                Case MenuItemType_Enum.Newsletter_Protocol


                'Laufende Änderungen - Newsletter - Versand
                Case MenuItemType_Enum.Newsletter_RunningChanges_NewsletterDistribution

                '########################################
                '# Mail Protokoll #
                '##############################

                'Mail - Protokoll
                Case MenuItemType_Enum.Mail_Protocol

                'Mail - Protokoll - Rechnungen
                Case MenuItemType_Enum.Mail_Protocol_Invoicing

                'Mail - Protokoll - Mahnungen
                Case MenuItemType_Enum.Mail_Protocol_Dunning


                ' End has an empty body and so answers True, like any other untested kind.
                Case MenuItemType_Enum.End

            End Select
        Else
            ' This is reached when MenuSettings or its licence authority is Nothing. Every kind is
            ' hidden then, including the report kinds, because the Select is skipped.
            cReturn = False
        End If

        ' This is the single exit for all non-report kinds. It returns either the initial True or
        ' whatever the matching Case assigned.
        Return cReturn

    End Function

End Class
