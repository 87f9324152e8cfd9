Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global_Menu"
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Straße (Konstanten)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_RunningDelete_Postcode_Street() As Menu
        Get
            ' Returns the stored Menu itself rather than a new one. Because the property is
            ' marked as Content, the designer serializer and the property grid work on the
            ' members of the object returned here. Edits made there therefore land in the
            ' object this field holds.
            Return _mnu_System_RunningDelete_Postcode_Street
        End Get
        Set(value As Menu)
            ' Stores the value without any check, so Nothing is accepted. A later read then
            ' returns Nothing, leaving no Menu whose members the grid or the serializer could
            ' reach for this entry.
            _mnu_System_RunningDelete_Postcode_Street = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel - E.K.-Preisstaffel' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_RunningDelete_Article_BasePrice() As Menu
        Get
            ' Because this property overrides the base member, code holding a LanguageOptions
            ' reference to this instance reads this field too, not only code typed as
            ' LanguageOptions_English.
            Return _mnu_System_RunningDelete_Article_BasePrice
        End Get
        Set(value As Menu)
            ' Assigning here replaces the whole Menu. Code that kept the earlier object still
            ' holds that one and does not see edits made to the new one.
            _mnu_System_RunningDelete_Article_BasePrice = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel - V.K.-Preisstaffel' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_RunningDelete_Article_SalesPrice() As Menu
        Get
            ' The getter and setter share one field and add no other logic, so the next read
            ' returns exactly what was last set.
            Return _mnu_System_RunningDelete_Article_SalesPrice
        End Get
        Set(value As Menu)
            ' Assignment raises no notification. A control already showing this caption is not
            ' told that the Menu was replaced.
            _mnu_System_RunningDelete_Article_SalesPrice = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface() As Menu
        Get
            ' Parent entry for the interface menu. It has its own field, separate from the
            ' Interface_* entries below, so changing it does not change any of them.
            Return _mnu_System_Interface
        End Get
        Set(value As Menu)
            ' Replacing the parent entry leaves every Interface_* sub-entry as it was. Each
            ' one must be set through its own property.
            _mnu_System_Interface = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Datenabgleich mit Microsoft Outlook' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_Office() As Menu
        Get
            ' Returns the field unchanged. No default Menu is created here if none was set.
            Return _mnu_System_Interface_Office
        End Get
        Set(value As Menu)
            ' Stored as given, with no copy or validation in this setter.
            _mnu_System_Interface_Office = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Bilder Export' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_ArticleImageExport() As Menu
        Get
            Return _mnu_System_Interface_ArticleImageExport
        End Get
        Set(value As Menu)
            _mnu_System_Interface_ArticleImageExport = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 1' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_ArticleImport1() As Menu
        Get
            ' The three ArticleImport entries each have their own field. Reading one never
            ' falls back to another when it is Nothing.
            Return _mnu_System_Interface_ArticleImport1
        End Get
        Set(value As Menu)
            ' Setting ArticleImport1 does not affect ArticleImport2 or ArticleImport3.
            _mnu_System_Interface_ArticleImport1 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 2' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_ArticleImport2() As Menu
        Get
            Return _mnu_System_Interface_ArticleImport2
        End Get
        Set(value As Menu)
            _mnu_System_Interface_ArticleImport2 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 3' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_ArticleImport3() As Menu
        Get
            Return _mnu_System_Interface_ArticleImport3
        End Get
        Set(value As Menu)
            _mnu_System_Interface_ArticleImport3 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Kontaktimport aus Microsoft Outlook' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_OutlookContactImport() As Menu
        Get
            Return _mnu_System_Interface_OutlookContactImport
        End Get
        Set(value As Menu)
            _mnu_System_Interface_OutlookContactImport = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 1' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress() As Menu
        Get
            ' MainAddress carries no number, but its description names it as the first address
            ' import. MainAddress2 to MainAddress6 follow as separate properties with separate
            ' fields.
            Return _mnu_System_Interface_MainAddress
        End Get
        Set(value As Menu)
            ' Setting this entry leaves MainAddress2 to MainAddress6 untouched.
            _mnu_System_Interface_MainAddress = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 2' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress2() As Menu
        Get
            Return _mnu_System_Interface_MainAddress2
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MainAddress2 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 3' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress3() As Menu
        Get
            Return _mnu_System_Interface_MainAddress3
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MainAddress3 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 4' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress4() As Menu
        Get
            Return _mnu_System_Interface_MainAddress4
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MainAddress4 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 5' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress5() As Menu
        Get
            Return _mnu_System_Interface_MainAddress5
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MainAddress5 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 6' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MainAddress6() As Menu
        Get
            Return _mnu_System_Interface_MainAddress6
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MainAddress6 = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Zolltarifnummern' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_CustomsTariffNumber() As Menu
        Get
            Return _mnu_System_Interface_CustomsTariffNumber
        End Get
        Set(value As Menu)
            _mnu_System_Interface_CustomsTariffNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_FAS() As Menu
        Get
            ' Parent entry for the FAS sub-menu. The two FAS_Import and two FAS_Export entries
            ' below are separate properties, and none of them is derived from this one.
            Return _mnu_System_Interface_FAS
        End Get
        Set(value As Menu)
            ' Replacing the FAS parent does not reset or replace any FAS_Import or FAS_Export
            ' entry.
            _mnu_System_Interface_FAS = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Import FIBU-Konten' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_FAS_Import_Account() As Menu
        Get
            ' Returns only the account-import entry. Its sibling under FAS, the
            ' debitor-adjustment import, is read through its own property.
            Return _mnu_System_Interface_FAS_Import_Account
        End Get
        Set(value As Menu)
            _mnu_System_Interface_FAS_Import_Account = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Import Debitorennummer-Abgleich' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_FAS_Import_DebitorAdjustment() As Menu
        Get
            Return _mnu_System_Interface_FAS_Import_DebitorAdjustment
        End Get
        Set(value As Menu)
            _mnu_System_Interface_FAS_Import_DebitorAdjustment = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Export Debitoren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_FAS_Export_Debitor() As Menu
        Get
            Return _mnu_System_Interface_FAS_Export_Debitor
        End Get
        Set(value As Menu)
            _mnu_System_Interface_FAS_Export_Debitor = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Export Buchungssätze' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_FAS_Export_Booking() As Menu
        Get
            Return _mnu_System_Interface_FAS_Export_Booking
        End Get
        Set(value As Menu)
            _mnu_System_Interface_FAS_Export_Booking = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - EDIFACT' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_EDIFACT() As Menu
        Get
            ' Parent entry for EDIFACT. EDIFACT_Import is held in a separate field and is not
            ' reached through this Menu.
            Return _mnu_System_Interface_EDIFACT
        End Get
        Set(value As Menu)
            ' Setting the EDIFACT parent leaves EDIFACT_Import as it was.
            _mnu_System_Interface_EDIFACT = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - EDIFACT - Import' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_EDIFACT_Import() As Menu
        Get
            ' Returns the sub-entry's own field, independent of the EDIFACT parent, so either
            ' one can be Nothing while the other is set.
            Return _mnu_System_Interface_EDIFACT_Import
        End Get
        Set(value As Menu)
            _mnu_System_Interface_EDIFACT_Import = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Google-Shop Kategorien' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_GoogleShopCategory() As Menu
        Get
            Return _mnu_System_Interface_GoogleShopCategory
        End Get
        Set(value As Menu)
            _mnu_System_Interface_GoogleShopCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ebay-Kategorien' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_EbayCategory() As Menu
        Get
            Return _mnu_System_Interface_EbayCategory
        End Get
        Set(value As Menu)
            _mnu_System_Interface_EbayCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ebay-Bestellungen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_EbayOrder() As Menu
        Get
            Return _mnu_System_Interface_EbayOrder
        End Get
        Set(value As Menu)
            _mnu_System_Interface_EbayOrder = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ladenzeile Kategorien' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_ShopRowCategory() As Menu
        Get
            Return _mnu_System_Interface_ShopRowCategory
        End Get
        Set(value As Menu)
            _mnu_System_Interface_ShopRowCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Kreditinstitute (BLZ)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_Bank() As Menu
        Get
            Return _mnu_System_Interface_Bank
        End Get
        Set(value As Menu)
            _mnu_System_Interface_Bank = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen (Orte)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_PostCode() As Menu
        Get
            ' PostCode and PostCodeCity are separate properties with separate fields, even
            ' though the grid shows the same description for both. Editing one in the grid
            ' does not change the other.
            Return _mnu_System_Interface_PostCode
        End Get
        Set(value As Menu)
            ' Stored only in the PostCode field. The PostCodeCity field is not touched.
            _mnu_System_Interface_PostCode = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen (Orte)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_PostCodeCity() As Menu
        Get
            ' Read from the PostCodeCity field alone. It never returns the PostCode entry.
            Return _mnu_System_Interface_PostCodeCity
        End Get
        Set(value As Menu)
            ' Stored only in the PostCodeCity field. The PostCode field is not touched.
            _mnu_System_Interface_PostCodeCity = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen (Straßen)' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_PostCodeStreet() As Menu
        Get
            Return _mnu_System_Interface_PostCodeStreet
        End Get
        Set(value As Menu)
            _mnu_System_Interface_PostCodeStreet = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Orte (Konstanten) löschen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_PostCodeCity_Delete() As Menu
        Get
            ' The property name uses the Interface prefix, but the description places this
            ' entry directly under the System menu. The grid shows the description, while code
            ' refers to the name.
            Return _mnu_System_Interface_PostCodeCity_Delete
        End Get
        Set(value As Menu)
            _mnu_System_Interface_PostCodeCity_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Straßen (Konstanten) löschen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_PostCodeStreet_Delete() As Menu
        Get
            ' The same naming pattern applies as for the city delete entry. Code refers to the
            ' Interface-prefixed name regardless of where the description places the entry.
            Return _mnu_System_Interface_PostCodeStreet_Delete
        End Get
        Set(value As Menu)
            _mnu_System_Interface_PostCodeStreet_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Magento-Shop' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_MagentoShop() As Menu
        Get
            Return _mnu_System_Interface_MagentoShop
        End Get
        Set(value As Menu)
            _mnu_System_Interface_MagentoShop = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_TradeShow() As Menu
        Get
            ' Parent entry for TradeShow. TradeShow_Export and TradeShow_Import each keep
            ' their own field.
            Return _mnu_System_Interface_TradeShow
        End Get
        Set(value As Menu)
            ' Replacing the TradeShow parent does not change the Export or Import sub-entries.
            _mnu_System_Interface_TradeShow = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server - Export' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_TradeShow_Export() As Menu
        Get
            Return _mnu_System_Interface_TradeShow_Export
        End Get
        Set(value As Menu)
            _mnu_System_Interface_TradeShow_Export = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server - Import' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_TradeShow_Import() As Menu
        Get
            Return _mnu_System_Interface_TradeShow_Import
        End Get
        Set(value As Menu)
            _mnu_System_Interface_TradeShow_Import = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ladenzeileartikel' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_Ladenzeile() As Menu
        Get
            Return _mnu_System_Interface_Ladenzeile
        End Get
        Set(value As Menu)
            _mnu_System_Interface_Ladenzeile = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Export an Google-Shopping' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_GoogleShopping() As Menu
        Get
            Return _mnu_System_Interface_GoogleShopping
        End Get
        Set(value As Menu)
            _mnu_System_Interface_GoogleShopping = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Individuelle Schnittstellen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_Interface_Individual() As Menu
        Get
            ' This entry has its own field and is not one of the Interface_* sub-entries,
            ' although its name shares their prefix.
            Return _mnu_System_Interface_Individual
        End Get
        Set(value As Menu)
            _mnu_System_Interface_Individual = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_DataAdministration() As Menu
        Get
            ' Parent entry for data maintenance. Three of the DataAdministration_* entries
            ' below carry the same description as this one, so in the grid they are told apart
            ' by property name.
            Return _mnu_System_DataAdministration
        End Get
        Set(value As Menu)
            ' Setting the parent leaves the DataAdministration_* entries unchanged. Each is
            ' stored separately.
            _mnu_System_DataAdministration = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - MORE' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_MORE() As Menu
        Get
            ' Returns the MORE entry as stored. The name is used as it stands.
            Return _mnu_System_MORE
        End Get
        Set(value As Menu)
            _mnu_System_MORE = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_DataAdministration_SetStockAsStandard() As Menu
        Get
            ' Shares its grid description with the DataAdministration parent, but reads a
            ' separate field. The grid row's property name is what identifies it.
            Return _mnu_System_DataAdministration_SetStockAsStandard
        End Get
        Set(value As Menu)
            _mnu_System_DataAdministration_SetStockAsStandard = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_DataAdministration_SetStockTrigger() As Menu
        Get
            ' Shares its grid description with the DataAdministration parent, but reads a
            ' separate field.
            Return _mnu_System_DataAdministration_SetStockTrigger
        End Get
        Set(value As Menu)
            _mnu_System_DataAdministration_SetStockTrigger = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Belegübernahmen nachberechnen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_DataAdministration_TakeOverDocumentProcedure() As Menu
        Get
            ' This DataAdministration sub-entry has its own description, so in the grid it can
            ' be found by either its name or its text.
            Return _mnu_System_DataAdministration_TakeOverDocumentProcedure
        End Get
        Set(value As Menu)
            _mnu_System_DataAdministration_TakeOverDocumentProcedure = value
        End Set
    End Property
    ''' <summary>
    ''' Gets or sets caption for menu
    ''' </summary>
    ''' <value>Menu Object</value>
    ''' <returns>Menu object with settings</returns>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System_DataAdministration_SetIncomingPaymentTrigger() As Menu
        Get
            ' Shares its grid description with the DataAdministration parent, but reads a
            ' separate field. Setting the parent does not change it.
            Return _mnu_System_DataAdministration_SetIncomingPaymentTrigger
        End Get
        Set(value As Menu)
            _mnu_System_DataAdministration_SetIncomingPaymentTrigger = value
        End Set
    End Property
#End Region

End Class
