' Declares auto-implemented Drawing.Image properties on StyleSheetOptions, each carrying a
' Category("Menu") and a Description attribute. A PropertyGrid uses these attributes to place
' every entry under one "Menu" heading and to show the German text as help for the selected row.
' No property has a backing-field declaration, initializer or validation, so each starts as
' Nothing and holds whatever image is last assigned. The 16x16 size named in the text is a request
' to the user, not a check. The "#### Begin/End" comment markers only group the source and have no
' effect on compilation.
Partial Public Class StyleSheetOptions

#Region "Menu-Images"

    ' #### Begin[System] ####
    ' #### Begin[RunningProcessing] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Bearbeitung fortlaufend - Belegverarbeitung' aus.")>
    Public Property img_menu_System_RunningProcessing_IncomingPayments As Drawing.Image

    ''' <summary>
    ''' Independent of its neighbours: assigning here leaves every other slot unchanged, because
    ''' each auto-property gets its own hidden backing field.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Bearbeitung fortlaufend - Zahlungseingänge buchen' aus.")>
    Public Property img_menu_System_RunningProcessing_OrderArrears As Drawing.Image

    ''' <summary>
    ''' The grid groups this row under "Menu" only because the category string matches exactly; a
    ''' different spelling such as "menu" would open a separate group.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_RunningProcessing_ArticleInventory As Drawing.Image

    ''' <summary>
    ''' Starts as Nothing, so code that draws this image must cope with an unset value.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Bearbeitung fortlaufend - Ereignis-Eintrag' aus.")>
    Public Property img_menu_System_RunningProcessing_EventEntry As Drawing.Image
    ' #### End[RunningProcessing] ####

    ' #### Begin[RunningChanges] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Änderungen fortlaufend' aus.")>
    Public Property img_menu_System_RunningChanges As Drawing.Image
    ' #### End[RunningChanges] ####

    ' #### Begin[RunningDelete] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Article-Internetinfo' aus.")>
    Public Property img_menu_System_RunningDelete_ArticleInternetInfo As Drawing.Image

    ''' <summary>
    ''' With no DisplayName attribute, the grid labels the row with the raw property name, so
    ''' renaming the property changes what users see.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Wiedervorlagen' aus.")>
    Public Property img_menu_System_RunningDelete_Reminder As Drawing.Image

    ''' <summary>
    ''' The setter keeps whatever Image it is given without a size check; a 32x32 picture is stored
    ''' as 32x32 despite the 16x16 request in the text.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Belege' aus.")>
    Public Property img_menu_System_RunningDelete_Document As Drawing.Image

    ''' <summary>
    ''' Holding the reference keeps the image alive for as long as this options object is reachable.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Ereignisse' aus.")>
    Public Property img_menu_System_RunningDelete_Event As Drawing.Image

    ''' <summary>
    ''' Replacing the value only overwrites the reference and does not dispose the earlier image
    ''' here, so the image's creator decides when it is released.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Stammsätze' aus.")>
    Public Property img_menu_System_RunningDelete_Main As Drawing.Image

    ''' <summary>
    ''' Editing the Description string changes only the help text shown below the grid, never how
    ''' the value is stored.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Orte (Konstanten)' aus.")>
    Public Property img_menu_System_RunningDelete_Postcode_City As Drawing.Image

    ''' <summary>
    ''' Under the grid's default categorized-alphabetical sort, rows appear by name within "Menu",
    ''' so a property's position in the source does not set its position on screen.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Straßen (Konstanten)' aus.")>
    Public Property img_menu_System_RunningDelete_Postcode_Street As Drawing.Image

    ''' <summary>
    ''' The type is the abstract Image base class, so both Bitmap and Metafile instances can be
    ''' assigned.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Landkreise (Konstanten)' aus.")>
    Public Property img_menu_System_RunningDelete_Postcode_Counties As Drawing.Image

    ''' <summary>
    ''' Public with both accessors, so it can be set from code as well as from the grid; both routes
    ''' write the same field.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Regierungsbezirke (Konstanten)' aus.")>
    Public Property img_menu_System_RunningDelete_Postcode_GovernmentDistrict As Drawing.Image

    ''' <summary>
    ''' The grid edits an Image through the standard image editor, which lets the user pick a
    ''' picture file and stores the loaded picture without scaling it.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Artikel - E.K.-Preisstaffel' aus.")>
    Public Property img_menu_System_RunningDelete_Article_BasePrice As Drawing.Image

    ''' <summary>
    ''' This is an instance property, so each StyleSheetOptions object carries its own value, and
    ''' two style sheets can hold different images here.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Löschen fortlaufend - Artikel - V.K.-Preisstaffel' aus.")>
    Public Property img_menu_System_RunningDelete_Article_SalesPrice As Drawing.Image
    ' #### End[RunningDelete] ####

    ' #### Begin[Interface] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_Office As Drawing.Image

    ''' <summary>
    ''' The help text here is shared with several other entries, so in the grid only the property
    ''' name tells them apart.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_MainAddress As Drawing.Image

    ''' <summary>
    ''' The numbered siblings are separate slots; filling this one implies nothing about the
    ''' unnumbered slot or slot 3.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_MainAddress2 As Drawing.Image

    ''' <summary>
    ''' There is no ordering or dependency between the numbered slots, so any subset may be left as
    ''' Nothing.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_MainAddress3 As Drawing.Image

    ''' <summary>
    ''' Reading an unset slot returns Nothing rather than a placeholder, which leaves the choice of
    ''' fallback to the caller.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_MainAddress4 As Drawing.Image

    ''' <summary>
    ''' This is the last of the numbered series; because the series is not an array or list, a sixth
    ''' slot means declaring a new property.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_MainAddress5 As Drawing.Image

    ''' <summary>
    ''' Assigning Nothing is allowed and simply clears the stored image.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Artikel-Import' aus.")>
    Public Property img_menu_System_Interface_ArticleImport As Drawing.Image

    ''' <summary>
    ''' Shares the generic help text, so its purpose in the grid is conveyed by the name alone.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_CustomsTariffNumber As Drawing.Image

    ' #### Begin[GDPDU] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen GDPDU' aus.")>
    Public Property img_menu_System_Interface_GDPDU As Drawing.Image

    ''' <summary>
    ''' The attributes matter only to tools that read component metadata; direct reads and writes
    ''' from code ignore them.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen GDPDU - Export' aus.")>
    Public Property img_menu_System_Interface_GDPDU_Export As Drawing.Image
    ' #### End[GDPDU] ####

    ' #### Begin[FAS] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen Finanzbuchhaltung' aus.")>
    Public Property img_menu_System_Interface_FAS As Drawing.Image

    ''' <summary>
    ''' Setting the property raises no change notification, so anything already showing the old
    ''' image keeps it until it reads the property again.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen Finanzbuchhaltung - Import FIBU-Konten' aus.")>
    Public Property img_menu_System_Interface_FAS_Import_Account As Drawing.Image

    ''' <summary>
    ''' Shares category and type with the neighbouring FAS entries, yet each of them can be set or
    ''' cleared on its own.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen Finanzbuchhaltung - Import Debitorennummer-Abgleich' aus.")>
    Public Property img_menu_System_Interface_FAS_Import_DebitorAdjustment As Drawing.Image

    ''' <summary>
    ''' Returns whatever object was last assigned; two reads with no set in between yield the same
    ''' instance.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen Finanzbuchhaltung - Export Debitoren' aus.")>
    Public Property img_menu_System_Interface_FAS_Export_Debitor As Drawing.Image

    ''' <summary>
    ''' Nothing falls back to the FAS parent image here; an unset value stays Nothing.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen Finanzbuchhaltung - Export Buchungssätze' aus.")>
    Public Property img_menu_System_Interface_FAS_Export_Booking As Drawing.Image
    ' #### End[FAS] ####

    ' #### Begin[EDIFACT] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen EDIFACT' aus.")>
    Public Property img_menu_System_Interface_EDIFACT As Drawing.Image

    ''' <summary>
    ''' The property does not check whether an assigned Image has been disposed; the reader meets
    ''' that state only when it uses the image.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen EDIFACT - Import' aus.")>
    Public Property img_menu_System_Interface_EDIFACT_Import As Drawing.Image

    ''' <summary>
    ''' A separate slot from the Import entry above, although one image may be assigned to both,
    ''' since the same reference can be stored twice.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen EDIFACT - Export' aus.")>
    Public Property img_menu_System_Interface_EDIFACT_Export As Drawing.Image
    ' #### End[EDIFACT] ####

    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen X-Rechnung - Export' aus.")>
    Public Property img_menu_System_Interface_XBill_Export As Drawing.Image

    ' #### Begin[Design] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Design - Individual DORLAZA' aus.")>
    Public Property img_menu_System_Design_0091029A As Drawing.Image

    ''' <summary>
    ''' Each design entry is its own slot, and nothing here links the stored image to which design
    ''' is active.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Design - Standard' aus.")>
    Public Property img_menu_System_Design_Standard As Drawing.Image

    ''' <summary>
    ''' VB identifiers are case-insensitive, so a second property differing only in case, such as
    ''' ..._Black, could not be declared in this class.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Design - Schwarz' aus.")>
    Public Property img_menu_System_Design_black As Drawing.Image
    ' #### End[Design] ####

    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_GoogleShopCategory As Drawing.Image

    ''' <summary>
    ''' Sits after the Design block but keeps the Interface prefix; region comments guide readers
    ''' only, so placement changes nothing.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_EbayCategory As Drawing.Image

    ''' <summary>
    ''' Its help text differs from the entry above, which lets a grid user tell these neighbouring
    ''' rows apart.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Ebay-Kategorien' aus.")>
    Public Property img_menu_System_Interface_EbayOrder As Drawing.Image

    ''' <summary>
    ''' Values set here live only in memory unless other code persists the options object; the
    ''' property adds no saving of its own.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - Ebay-Aufträge' aus.")>
    Public Property img_menu_System_Interface_ShopRowCategory As Drawing.Image

    ''' <summary>
    ''' Uses the generic help text; giving it a more specific one only requires changing the
    ''' Description string.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_Bank As Drawing.Image

    ''' <summary>
    ''' Precedes four PLZ entries that are plain siblings in code, with no reference from this
    ''' property to them.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - PLZ' aus.")>
    Public Property img_menu_System_Interface_PostCode As Drawing.Image

    ''' <summary>
    ''' Unset stays Nothing even when the PostCode entry above holds an image; there is no
    ''' inheritance between entries.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - PLZ - Orte' aus.")>
    Public Property img_menu_System_Interface_PostCodeCity As Drawing.Image

    ''' <summary>
    ''' As with every slot here, the 16x16 size is advice to the user and is not enforced.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - PLZ - Straßen' aus.")>
    Public Property img_menu_System_Interface_PostCodeStreet As Drawing.Image

    ''' <summary>
    ''' Clearing this entry affects no other PLZ entry, because each has its own backing field.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - PLZ - Landkreise' aus.")>
    Public Property img_menu_System_Interface_PostCodeCounties As Drawing.Image

    ''' <summary>
    ''' Must keep the "Menu" category string to stay grouped with its PLZ siblings in the grid.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System - Schnittstellen - PLZ - Regierungsbezirke' aus.")>
    Public Property img_menu_System_Interface_PostCodeGovernmentDistrict As Drawing.Image

    ''' <summary>
    ''' Last entry of the Interface group; like the others it may be Nothing when read.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_Interface_Individual As Drawing.Image
    ' #### End[Interface] ####

    ' ##### Begin[DataAdministration] ####
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2012 As Drawing.Image

    ''' <summary>
    ''' Numbered slots in this series are distinct properties, so each must be assigned
    ''' individually.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2011 As Drawing.Image

    ''' <summary>
    ''' Its generic help text matches that of its series neighbours, so the grid distinguishes them
    ''' by the name suffix alone.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2010 As Drawing.Image

    ''' <summary>
    ''' The name suffix is only part of the identifier; nothing in the code computes or parses it.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2009 As Drawing.Image

    ''' <summary>
    ''' Adding or removing a slot in this series means adding or deleting a property declaration; no
    ''' loop or collection covers the series.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2008 As Drawing.Image

    ''' <summary>
    ''' Default Nothing applies here as well, so an unfilled slot yields Nothing, not an empty
    ''' image.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2007 As Drawing.Image

    ''' <summary>
    ''' Any Image type is accepted, and its pixel size is preserved exactly as assigned.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2006 As Drawing.Image

    ''' <summary>
    ''' The last numbered slot is independent of the earlier ones and may hold a different or the
    ''' same image reference.
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_2005 As Drawing.Image

    ''' <summary>
    ''' Final property of the class; like every other one it is an unvalidated Drawing.Image slot
    ''' grouped under "Menu".
    ''' </summary>
    <ComponentModel.Category("Menu")>
    <ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'System' aus.")>
    Public Property img_menu_System_DataAdministration_SetStockAsStandard As Drawing.Image
    ' ##### End[DataAdministration] ####

    ' ##### End[System] ####

#End Region

End Class
