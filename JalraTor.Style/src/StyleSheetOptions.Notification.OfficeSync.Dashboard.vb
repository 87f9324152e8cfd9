' Declares image settings for a style sheet: notification-bar icons per service and state,
' status-bar overlays, office-sync action and field-comparison icons, start-page buttons and info
' pictures, and shop-editor element-type icons. Every member is an auto-implemented Image property
' with no getter or setter logic, so it returns what was last assigned, or Nothing before any
' assignment. The System.ComponentModel Category attribute groups properties by its string in a
' property grid, and Description supplies the German help text for the selected entry. No property
' reads another, so there is no shared state and no required call order.
Option Explicit On

Partial Public Class StyleSheetOptions

#Region "Properties"
#Region "Notification"
#Region "Standard Images"
#Region "Common Notifications"
#Region "Shows a user friendly representation of the current Notification overall state."
'------------------------------------------------------------------------------------------------------------------------
<System.ComponentModel.Category("Notification"),
 System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'KanBan - Inaktiv' aus.")>
Public Property Img_Notification_KanBan_Inactive() As Image
#End Region

#Region "Calendar Notifications"
#Region "Shows the Protocol definition is missing or wrong."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Kalender - Nicht verfügbar' aus.")>
   Public Property Img_Notification_Calendar_None() As Image
#End Region

#Region "Shows that the Protocol runs and has been initialized successfully."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Kalender - Aktiv' aus.")>
   Public Property Img_Notification_Calendar_Active() As Image
#End Region

#Region "Shows that the Protocol is halted."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Kalender - Inaktiv' aus.")>
   Public Property Img_Notification_Calendar_Inactive() As Image
#End Region
#End Region

#Region "Phone Notifications"
#Region "Shows the Protocol definition is missing or wrong."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Nicht verfügbar' aus.")>
   Public Property Img_Notification_Phone_None() As Image
#End Region

#Region "Shows that the Protocol runs and has been initialized successfully."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Aktiv' aus.")>
   Public Property Img_Notification_Phone_Active() As Image
#End Region

#Region "Shows that the Protocol is halted."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Inaktiv' aus.")>
   Public Property Img_Notification_Phone_Inactive() As Image
#End Region
#End Region

#Region "IMAP EDI Notifications"
#Region "Shows the Protocol definition is missing or wrong."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'IMAP (EDI) - Nicht verfügbar' aus.")>
   Public Property Img_Notification_IMAP_EDI_None() As Image
#End Region

#Region "Shows that the Protocol runs and has been initialized successfully."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'IMAP (EDI) - Aktiv' aus.")>
   Public Property Img_Notification_IMAP_EDI_Active() As Image
#End Region

#Region "Shows that the Protocol is halted."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'IMAP (EDI) - Inaktiv' aus.")>
   Public Property Img_Notification_IMAP_EDI_Inactive() As Image
#End Region
#End Region


#Region "Mailbox Notifications"
#Region "Shows the Protocol definition is missing or wrong."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Nicht verfügbar' aus.")>
   Public Property Img_Notification_Mailbox_None() As Image
#End Region

#Region "Shows that the Protocol runs and has been initialized successfully."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Aktiv' aus.")>
   Public Property Img_Notification_Mailbox_Active() As Image
#End Region

#Region "Shows that the Protocol is halted."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Telefonie - Inaktiv' aus.")>
   Public Property Img_Notification_Mailbox_Inactive() As Image
#End Region
#End Region

#Region "Shop Notifications"
#Region "Wird nur Sichtbar, wenn die Geschäftsdaten inkorrect sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Shop - Nicht verfügbar' aus.")>
   Public Property Img_Notification_Shop_None() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und eine offene Verbindung zu Ihrem Shop besteht."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Shop - Aktiv' aus.")>
   Public Property Img_Notification_Shop_Active() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind, aber keine offene Verbindung zu Ihrem Shop besteht!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Shop - Inaktiv' aus.")>
   Public Property Img_Notification_Shop_Inactive() As Image
#End Region
#End Region

#Region "Updates Notifications"
#Region "Wird nur Sichtbar, wenn die Geschäftsdaten inkorrect sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Updates - Nicht verfügbar' aus.")>
   Public Property Img_Notification_Update_None() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und eine offene Verbindung zu Ihrem Shop besteht."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Updates - Aktiv' aus.")>
   Public Property Img_Notification_Update_Active() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind, aber keine offene Verbindung zu Ihrem Shop besteht!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Updates - Inaktiv' aus.")>
   Public Property Img_Notification_Update_Inactive() As Image
#End Region
#End Region
#End Region

#Region "Office Abgleich Notifications"
#Region "Wird nur Sichtbar, wenn die Geschäftsdaten inkorrect sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'OfficeAbgleich - Nicht verfügbar' aus.")>
   Public Property Img_Notification_OfficeSync_None() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und eine offene Verbindung zu Ihrem Shop besteht."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'OfficeAbgleich - Aktiv' aus.")>
   Public Property Img_Notification_OfficeSync_Active() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind, aber keine offene Verbindung zu Ihrem Shop besteht!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'OfficeAbgleich - Inaktiv' aus.")>
   Public Property Img_Notification_OfficeSync_Inactive() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und Aktionen für Sie verfügbar sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'OfficeAbgleich - Änderungen entdeckt' aus.")>
   Public Property Img_Notification_OfficeSync_ChangesDetected() As Image
#End Region

#Region "Wird Sichtbar, wenn bei der letzten Aktion ein Fehler aufgetreten ist!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'OfficeAbgleich - Fehler' aus.")>
   Public Property Img_Notification_OfficeSync_Error() As Image
#End Region
#End Region

#Region "Word Abgleich Notifications"
#Region "Wird nur Sichtbar, wenn die Geschäftsdaten inkorrect sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'WordAbgleich - Nicht verfügbar' aus.")>
   Public Property Img_Notification_WordSync_None() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und eine offene Verbindung zu Ihrem Shop besteht."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'WordAbgleich - Aktiv' aus.")>
   Public Property Img_Notification_WordSync_Active() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind, aber keine offene Verbindung zu Ihrem Shop besteht!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'WordAbgleich - Inaktiv' aus.")>
   Public Property Img_Notification_WordSync_Inactive() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und Aktionen für Sie verfügbar sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'WordAbgleich - Änderungen entdeckt' aus.")>
   Public Property Img_Notification_WordSync_ChangesDetected() As Image
#End Region

#Region "Wird Sichtbar, wenn bei der letzten Aktion ein Fehler aufgetreten ist!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'WordAbgleich - Fehler' aus.")>
   Public Property Img_Notification_WordSync_Error() As Image
#End Region
#End Region

#Region "Excel Abgleich Notifications"
#Region "Wird nur Sichtbar, wenn die Geschäftsdaten inkorrect sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'ExcelAbgleich - Nicht verfügbar' aus.")>
   Public Property Img_Notification_ExcelSync_None() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und eine offene Verbindung zu Ihrem Shop besteht."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'ExcelAbgleich - Aktiv' aus.")>
   Public Property Img_Notification_ExcelSync_Active() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind, aber keine offene Verbindung zu Ihrem Shop besteht!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'ExcelAbgleich - Inaktiv' aus.")>
   Public Property Img_Notification_ExcelSync_Inactive() As Image
#End Region

#Region "Wird Sichtbar, wenn alle Geschäftsdaten korrekt sind und Aktionen für Sie verfügbar sind."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'ExcelAbgleich - Änderungen entdeckt' aus.")>
   Public Property Img_Notification_ExcelSync_ChangesDetected() As Image
#End Region

#Region "Wird Sichtbar, wenn bei der letzten Aktion ein Fehler aufgetreten ist!"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'ExcelAbgleich - Fehler' aus.")>
   Public Property Img_Notification_ExcelSync_Error() As Image
#End Region
#End Region

#End Region

#Region "Overlay Images"
#Region "Shows the Search Overlay Image in the Status bar."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Suche' aus.")>
   Public Property Img_Notification_Overlay_Search() As Image
#End Region

#Region "Shows the Refresh Overlay Image in the Status bar."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Aktualisieren' aus.")>
   Public Property Img_Notification_Overlay_Refresh() As Image
#End Region

#Region "Shows the Warning Overlay Image in the Status bar."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Warnung' aus.")>
   Public Property Img_Notification_Overlay_Warning() As Image
#End Region

#Region "Shows the Error Overlay Image in the Status bar."
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Notification"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon in der Benachrichtigungsleiste für 'Fehler' aus.")>
   Public Property Img_Notification_Overlay_Error() As Image
#End Region
#End Region
#End Region


#Region "OfficeSync"
#Region "Aktion: Suche Änderungen"
   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'Suche Änderungen'")>
   Public Property Img_OfficeSync_Working As Image
#End Region

#Region "Aktion: Keine"
   ''' <summary>
   ''' Image for the state in which a sync entry needs no action. It carries the same Category
   ''' string as Img_OfficeSync_Working, so a property grid lists both under one "OfficeSync"
   ''' heading. Grouping depends on the exact spelling of that literal, and a differently spelled
   ''' string would put the property under a separate heading. The property holds Nothing until
   ''' something assigns it, so code that draws this icon has to cope with that, for example by
   ''' testing IsNothing before use.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'Keine Aktion'")>
   Public Property Img_OfficeSync_DoNothing As Image
#End Region

#Region "Aktion: In Portale einfügen"
   ''' <summary>
   ''' Icon for the action that inserts an item on the portal side. Without a DisplayName attribute,
   ''' the grid labels the entry with the property name itself, while the Description text appears
   ''' only in the help area beneath it. Renaming the property therefore changes the visible label
   ''' and breaks every code reference to it, whereas editing the German Description changes just
   ''' the help text. The setter has no validation, so an Image of any size is accepted here, and
   ''' nothing in this property scales it.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Portale einfügen'")>
   Public Property Img_OfficeSync_InsertInPortale As Image
#End Region

#Region "Aktion: In Office einfügen"
   ''' <summary>
   ''' Counterpart of Img_OfficeSync_InsertInPortale for the opposite direction, inserting on the
   ''' office side. The two are separate auto-properties with their own hidden backing fields, so
   ''' assigning one leaves the other untouched. If both directions should show the same picture,
   ''' both must be assigned. These properties derive no icon from another, so a missing assignment
   ''' reaches readers as Nothing.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Office einfügen'")>
   Public Property Img_OfficeSync_InsertInOffice As Image
#End Region

#Region "Aktion: In Portale löschen"
   ''' <summary>
   ''' Icon for removing an item on the portal side. The compiler turns this auto-property into a
   ''' private backing field plus a getter and setter that simply read and write that field, with no
   ''' checks. Assigning Nothing is allowed and clears the icon again, after which the getter
   ''' returns Nothing just as it does before the first assignment.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Portale löschen'")>
   Public Property Img_OfficeSync_DeleteInPortale As Image
#End Region

#Region "Aktion: In Office löschen"
   ''' <summary>
   ''' Icon for removing an item on the office side. The Description attribute is metadata that
   ''' designers read through reflection or TypeDescriptor, not through the getter. Editing its text
   ''' therefore has no effect on what the property returns or on code that reads it. The insert and
   ''' delete icons for portal and office form pairs keyed by direction, so the matching counterpart
   ''' is found by swapping Portale and Office in the name.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Outlook löschen'")>
   Public Property Img_OfficeSync_DeleteInOffice As Image
#End Region

#Region "Aktion: In Portale aktualisieren"
   ''' <summary>
   ''' Icon for updating an item on the portal side. Reading the property before anything has set it
   ''' yields Nothing rather than a blank image, because an uninitialised auto-property of a class
   ''' type starts as Nothing. A caller that passes the result straight into drawing code should
   ''' test it first, for example with If img IsNot Nothing.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Portale aktualisieren'")>
   Public Property Img_OfficeSync_UpdateInPortale As Image
#End Region

#Region "Aktion: In Office aktualisieren"
   ''' <summary>
   ''' Icon for updating an item on the office side, the counterpart of
   ''' Img_OfficeSync_UpdateInPortale. The Category value is a literal string repeated on each
   ''' property rather than a shared constant, so moving this property to another group means
   ''' editing only this attribute, and the other properties keep their grouping. With Insert,
   ''' Delete and Update each having a portal and an office variant, the OfficeSync group holds six
   ''' direction-specific action icons. It also holds the working, no-action and disk-delete icons
   ''' and two field-state icons, eleven properties in all.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'In Outlook aktualisieren'")>
   Public Property Img_OfficeSync_UpdateInOffice As Image
#End Region

#Region "Aktion: Datei von der Festplatte löschen"
   ''' <summary>
   ''' Icon for the action that deletes a file from the hard disk. Unlike the insert, update and
   ''' delete icons above, it has no portal or office variant. Assigning an image here only stores
   ''' it: the property itself deletes no files and starts no action, it just provides the picture
   ''' for that state.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'Von der Festplatte löschen'")>
   Public Property Img_OfficeSync_DeleteFromHardDisk As Image
#End Region

#Region "Feld: Identisch"
   ''' <summary>
   ''' Icon for the state in which a field is identical. Together with Img_OfficeSync_ItemDiffers it
   ''' forms the pair under the "Feld" region headings, separate from the icons whose headings mark
   ''' them as actions. Both members of the pair are independent auto-properties, so assigning one
   ''' does not fill in the other, and an unassigned one reads as Nothing.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'Feld Identisch'")>
   Public Property Img_OfficeSync_ItemIdentical As Image
#End Region

#Region "Feld: Unterschiedlich"
   ''' <summary>
   ''' Icon for the state in which a field differs, and the last member of the OfficeSync category.
   ''' The properties after it carry the Dashboard and ShopEditor categories instead. Like the other
   ''' properties here it has no default image, so a style sheet that leaves it unset exposes
   ''' Nothing for this state. The two field states can only be told apart visually if this picture
   ''' differs from Img_OfficeSync_ItemIdentical.
   ''' </summary>
   <System.ComponentModel.Category("OfficeSync"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Zustand 'Feld unterschiedlich'")>
   Public Property Img_OfficeSync_ItemDiffers As Image
#End Region
#End Region

#Region "Startseite"

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Button zum Andocken der Startseite aus.")>
   Public Property Img_Dashboard_Pin As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Button zum Lösen der Startseite aus.")>
   Public Property Img_Dashboard_Unpin As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Button zum Aktualisieren der Startseite aus.")>
   Public Property Img_Dashboard_Refresh As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Button zum Bearbeiten der Startseite aus.")>
   Public Property Img_Dashboard_Edit As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Platzhalter wenn kein Foto zur Verfügung steht.")>
   Public Property Img_Dashboard_NoImageAvailable As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("letzter Rechnungslauf")>
   Public Property Img_SingelInfo_LastBillRunning As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
    System.ComponentModel.Description("letzte Buchung von Zahlungseingängen")>
   Public Property Img_SingelInfo_LastBookingFromIncoming As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("letzter Mahnlauf")>
   Public Property img_SingelInfo_LastDunning As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("letzte SEPA Erstellung")>
   Public Property img_SingelInfo_LastSepaCreating As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("Dashboard"),
     System.ComponentModel.Description("Unbekannt")>
   Public Property img_SingelInfo_None As Image

#End Region

#Region "ShopEditor"

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("ShopEditor"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Elementyp 'Unbekannt' aus.")>
   Public Property Img_ShopEditor_TypeUnknown As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("ShopEditor"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Elementyp 'Text' aus.")>
   Public Property Img_ShopEditor_TypeText As Image

   '------------------------------------------------------------------------------------------------------------------------
   <System.ComponentModel.Category("ShopEditor"),
     System.ComponentModel.Description("Bitte wählen Sie ein Bild als Icon für den Elementyp 'Bild' aus.")>
   Public Property Img_ShopEditor_TypeImage As Image

#End Region
#End Region
End Class
