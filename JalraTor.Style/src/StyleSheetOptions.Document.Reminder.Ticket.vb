Imports System.ComponentModel

Partial Public Class StyleSheetOptions
    ' Backing fields of the properties below.
    Private _img_DocumentCharacter_Ordering As Image
    ''' <summary>
    ''' Image is a class, so every Image field here starts as Nothing, and its getter returns
    ''' Nothing until the matching setter has run once.
    ''' </summary>
    Private _img_InwardGoodsMovement As Image
    Private _img_Document_Offering As Image
    Private _img_Document_Order As Image
    Private _img_Document_Delivery As Image
    Private _img_Document_Bill As Image
    Private _img_Document_AAccountBill As Image
    Private _img_Document_Cash As Image
    Private _img_Document_CashCancellation As Image
    Private _img_Document_Credit As Image
    Private _img_Document_Retoure As Image
    Private _img_Document_Booking As Image
    Private _img_Document_Request As Image
    ''' <summary>
    ''' The reminder images split by state. Priority none has one field, while the four other
    ''' priorities and the three RepeateInfo states each have a small and a big one, so there are 1
    ''' + 7 × 2 = 15 fields in all.
    ''' </summary>
    Private _img_Reminder_Priority_None As Image
    Private _img_small_Reminder_Priority_low As Image
    Private _img_big_Reminder_Priority_low As Image
    Private _img_small_Reminder_Priority_middle As Image
    Private _img_big_Reminder_Priority_middle As Image
    Private _img_small_Reminder_Priority_high As Image
    Private _img_big_Reminder_Priority_high As Image
    Private _img_small_Reminder_Priority_directly As Image
    Private _img_big_Reminder_Priority_directly As Image
    Private _img_small_Reminder_RepeateInfo_Delay As Image
    Private _img_big_Reminder_RepeateInfo_Delay As Image
    Private _img_small_Reminder_RepeateInfo_IsReaded As Image
    Private _img_big_Reminder_RepeateInfo_IsReaded As Image
    Private _img_small_Reminder_RepeateInfo_DelayIsOver As Image
    Private _img_big_Reminder_RepeateInfo_DelayIsOver As Image
    ''' <summary>
    ''' Each colour field holds a Color structure, not a reference. Before any assignment it has the
    ''' structure's default value, which equals Color.Empty: IsEmpty is True and all four ARGB
    ''' components are zero.
    ''' </summary>
    Private _ReminderForeColor_Positive As Color
    Private _ReminderForeColor_Negative As Color
    Private _ReminderBackColor_Positive As Color
    Private _ReminderBackColor_Negative As Color
    ''' <summary>
    ''' The ticket state fields come in Small and Big pairs for five states, ten fields in all. The
    ''' four TicketText fields after them are single entries, two described at 16x16 and two at
    ''' 64x64.
    ''' </summary>
    Private _img_Ticket_State_Opened_Small As Image
    Private _img_Ticket_State_Open_InternIsWaiting_Small As Image
    Private _img_Ticket_State_Open_InProcess_Small As Image
    Private _img_Ticket_State_Closed_Small As Image
    Private _img_Ticket_State_Closed_Automatic_Small As Image
    Private _img_Ticket_State_Opened_Big As Image
    Private _img_Ticket_State_Open_InternIsWaiting_Big As Image
    Private _img_Ticket_State_Open_InProcess_Big As Image
    Private _img_Ticket_State_Closed_Big As Image
    Private _img_Ticket_State_Closed_Automatic_Big As Image
    Private _img_TicketText_Intern As Image
    Private _img_TicketText_Extern As Image
    Private _img_TicketText_SendError_Big As Image
    Private _img_TicketText_SendWait_Big As Image
    ''' <summary>
    ''' The seven StatusWork fields each hold one image per work step. Nothing links them, so
    ''' setting one leaves the others as they were.
    ''' </summary>
    Private _img_SaveDs As Image
    Private _img_DeleteDs As Image
    Private _img_ReadyDs As Image
    Private _img_SearchDs As Image
    Private _img_LoadListDs As Image
    Private _img_CheckIfRecordExistDs As Image
    Private _img_CheckIfRecordDeleteDs As Image
    ''' <summary>
    ''' These five fields are typed ImageImportStyle, not Image. The properties below store and
    ''' return them as whole values, the same way the Image properties do.
    ''' </summary>
    Private _img_Import_New As ImageImportStyle
    Private _img_Import_Change As ImageImportStyle
    Private _img_Import_Unchange As ImageImportStyle
    Private _img_Import_Delete As ImageImportStyle
    Private _img_Export As ImageImportStyle
    ''' <summary>
    ''' The message-box fields are four logos, one for each kind named in the descriptions below:
    ''' general, stop, info and question. None of them has a small and a big variant.
    ''' </summary>
    Private _img_MsgBox_None As Image
    Private _img_MsgBox_Stop As Image
    Private _img_MsgBox_Info As Image
    Private _img_MsgBox_QuestionMark As Image


#Region "Properties"

#Region "A: Image - Images"

#Region "1. A: Image - Documentation"


    ''' <summary>
    ''' CategoryAttribute decides which group the PropertyGrid shows this entry under, and
    ''' Description fills the grid's help pane. Category strings are matched as written, so a
    ''' different spelling of "Document" would open a second group. The pixel size in the text is
    ''' only guidance for the user; nothing here enforces it.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg-Art Bestellung' aus.")>
    Public Property img_DocumentCharacter_Ordering As Image
        Get
            ' The getter hands out the stored instance itself, so every caller shares one Image.
            ' If one caller disposes it, the setting keeps pointing at a disposed object for all
            ' the others.
            Return _img_DocumentCharacter_Ordering
        End Get
        Set(value As Image)
            ' The reference is stored as given, with no size check, no scaling and no copy.
            ' Nothing is accepted too, so code that draws these images has to allow for an empty
            ' setting. The image being replaced is not disposed here, so whoever created it is
            ' still responsible for it.
            _img_DocumentCharacter_Ordering = value
        End Set
    End Property


    ''' <summary>
    ''' This entry and the one above describe document types, while the entries below are described
    ''' as context-menu items. All of them share the "Document" category.
    ''' </summary>
    <CategoryAttribute("Document"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Beleg-Art Warenzugang' aus.")>
    Public Property img_InwardGoodsMovement As Image
        Get
            ' Like every getter in this class, this one has no fallback image. An unset entry
            ' gives Nothing to the caller, who has to check for it before drawing.
            Return _img_InwardGoodsMovement
        End Get
        Set(value As Image)
            ' The setters raise no event and call nothing else. Code that read the previous image
            ' keeps showing it until it reads the property again.
            _img_InwardGoodsMovement = value
        End Set
    End Property

    ''' <summary>
    ''' CategoryAttribute and Description name the classes CategoryAttribute and
    ''' DescriptionAttribute from System.ComponentModel. VB lets the Attribute suffix be dropped,
    ''' which is why one is written in full and the other short.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Angebot' aus.")>
    Public Property img_Document_Offering As Image
        Get
            ' Any subclass of Image is accepted, a Bitmap as well as a Metafile, and the getter
            ' hands it back with its runtime type unchanged.
            Return _img_Document_Offering
        End Get
        Set(value As Image)
            ' If the same Image instance is assigned to this and another property, both fields
            ' point to one object. Disposing it through either setting leaves both of them holding
            ' a disposed image.
            _img_Document_Offering = value
        End Set
    End Property

    ''' <summary>
    ''' In the PropertyGrid's default categorized view, groups and the entries inside them are
    ''' sorted alphabetically. Neither the order of properties in this file nor the numbered region
    ''' names decide what the user sees.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Auftrag' aus.")>
    Public Property img_Document_Order As Image
        Get
            Return _img_Document_Order
        End Get
        Set(value As Image)
            _img_Document_Order = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property type is Image, the PropertyGrid uses the image editor declared on that
    ''' type. It lets the user pick a file and passes the loaded image to this setter.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Lieferschein' aus.")>
    Public Property img_Document_Delivery As Image
        Get
            Return _img_Document_Delivery
        End Get
        Set(value As Image)
            ' The setter accepts an image of any size. A 64x64 picture chosen here is stored as
            ' 64x64, and shrinking it to the 16x16 the description asks for is left to the code
            ' that draws it.
            _img_Document_Delivery = value
        End Set
    End Property

    ''' <summary>
    ''' Description arguments, like all attribute arguments, must be compile-time constants. This
    ''' German help text is therefore fixed in the assembly and does not follow the user's UI
    ''' culture.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Rechnung' aus.")>
    Public Property img_Document_Bill As Image
        Get
            Return _img_Document_Bill
        End Get
        Set(value As Image)
            _img_Document_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' Code and any reflection-based lookup bind to the property name, not to the German text.
    ''' Renaming the property breaks such lookups even though the grid's help text stays the same.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - A-Konto Rechnung' aus.")>
    Public Property img_Document_AAccountBill As Image
        Get
            Return _img_Document_AAccountBill
        End Get
        Set(value As Image)
            _img_Document_AAccountBill = value
        End Set
    End Property

    ''' <summary>
    ''' img_Document_Cash and img_Document_CashCancellation are separate settings. A cash receipt
    ''' and its return can show different images, or the same one if both are given one instance.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Kassenbeleg' aus.")>
    Public Property img_Document_Cash As Image
        Get
            Return _img_Document_Cash
        End Get
        Set(value As Image)
            ' Assigning Nothing is accepted and clears only this one entry; no other Document
            ' image changes with it.
            _img_Document_Cash = value
        End Set
    End Property


    ''' <summary>
    ''' The description calls this entry a cash receipt return. That keeps it apart from
    ''' img_Document_Retoure two entries below, which is the document-level return.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Kassenbeleg Retoure' aus.")>
    Public Property img_Document_CashCancellation As Image
        Get
            Return _img_Document_CashCancellation
        End Get
        Set(value As Image)
            _img_Document_CashCancellation = value
        End Set
    End Property


    ''' <summary>
    ''' Each of the thirteen Document entries reads and writes only its own field, so there is no
    ''' shared fallback. Leaving img_Document_Credit empty does not make it borrow
    ''' img_Document_Bill.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Gutschrift' aus.")>
    Public Property img_Document_Credit As Image
        Get
            Return _img_Document_Credit
        End Get
        Set(value As Image)
            _img_Document_Credit = value
        End Set
    End Property


    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Retoure' aus.")>
    Public Property img_Document_Retoure As Image
        Get
            Return _img_Document_Retoure
        End Get
        Set(value As Image)
            _img_Document_Retoure = value
        End Set
    End Property

    ''' <summary>
    ''' By the descriptions, img_Document_Booking is an order placed with a supplier and
    ''' img_Document_Request a request to a supplier. img_Document_Order and
    ''' img_DocumentCharacter_Ordering are separate settings from these two.
    ''' </summary>
    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Bestellung beim Lieferanten' aus.")>
    Public Property img_Document_Booking As Image
        Get
            Return _img_Document_Booking
        End Get
        Set(value As Image)
            _img_Document_Booking = value
        End Set
    End Property


    <CategoryAttribute("Document"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Context-Menü Beleg - Anfrage beim Lieferanten' aus.")>
    Public Property img_Document_Request As Image
        Get
            Return _img_Document_Request
        End Get
        Set(value As Image)
            ' img_Document_Request and img_Document_Booking are both described as supplier-side
            ' documents, but they share only the category, not a field.
            _img_Document_Request = value
        End Set
    End Property

#End Region

#Region "2. A: Image - Reminder"

    ''' <summary>
    ''' Priority "none" has only a 16x16 image. Low, middle, high and directly each come as a 16x16
    ''' "small" and a 32x32 "big" pair, so there is no 32x32 entry for "none".
    ''' </summary>
    <CategoryAttribute("Reminder"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Priorität - keine' aus.")>
    Public Property img_Reminder_Priority_None As Image
        Get
            ' Its name carries no small or big prefix, unlike the eight other priority entries. A
            ' name built as a prefix plus a priority therefore does not match it.
            Return _img_Reminder_Priority_None
        End Get
        Set(value As Image)
            _img_Reminder_Priority_None = value
        End Set
    End Property

    ''' <summary>
    ''' For the four priorities that have two sizes, the small entry is described as 16x16 and the
    ''' big one as 32x32. That is twice the edge and four times the pixels: 256 against 1024.
    ''' </summary>
    <CategoryAttribute("Reminder"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Priorität - niedrig' aus.")>
    Public Property img_small_Reminder_Priority_low As Image
        Get
            Return _img_small_Reminder_Priority_low
        End Get
        Set(value As Image)
            _img_small_Reminder_Priority_low = value
        End Set
    End Property

    ''' <summary>
    ''' The big and small entries of one priority are independent. Assigning only the small image
    ''' leaves the big one Nothing, and no code here derives one from the other by scaling.
    ''' </summary>
    <CategoryAttribute("Reminder"),
Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Priorität - niedrig' aus.")>
    Public Property img_big_Reminder_Priority_low As Image
        Get
            Return _img_big_Reminder_Priority_low
        End Get
        Set(value As Image)
            _img_big_Reminder_Priority_low = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Priorität - mittel' aus.")>
    Public Property img_small_Reminder_Priority_middle As Image
        Get
            Return _img_small_Reminder_Priority_middle
        End Get
        Set(value As Image)
            _img_small_Reminder_Priority_middle = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Priorität - mittel' aus.")>
    Public Property img_big_Reminder_Priority_middle As Image
        Get
            Return _img_big_Reminder_Priority_middle
        End Get
        Set(value As Image)
            _img_big_Reminder_Priority_middle = value
        End Set
    End Property

    ''' <summary>
    ''' Within the Reminder group the grid sorts entries by name, so the img_small_ and img_big_
    ''' entries of one priority are not shown next to each other.
    ''' </summary>
    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Priorität - hoch' aus.")>
    Public Property img_small_Reminder_Priority_high As Image
        Get
            Return _img_small_Reminder_Priority_high
        End Get
        Set(value As Image)
            _img_small_Reminder_Priority_high = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Priorität - hoch' aus.")>
    Public Property img_big_Reminder_Priority_high As Image
        Get
            Return _img_big_Reminder_Priority_high
        End Get
        Set(value As Image)
            _img_big_Reminder_Priority_high = value
        End Set
    End Property


    ''' <summary>
    ''' The description calls this level immediate. Like the other levels it is only an image
    ''' setting, and nothing in this class orders or compares priorities.
    ''' </summary>
    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Priorität - sofort' aus.")>
    Public Property img_small_Reminder_Priority_directly As Image
        Get
            Return _img_small_Reminder_Priority_directly
        End Get
        Set(value As Image)
            _img_small_Reminder_Priority_directly = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Priorität - sofort' aus.")>
    Public Property img_big_Reminder_Priority_directly As Image
        Get
            Return _img_big_Reminder_Priority_directly
        End Get
        Set(value As Image)
            _img_big_Reminder_Priority_directly = value
        End Set
    End Property

    ''' <summary>
    ''' The RepeateInfo images mark the reminder state, not its priority. Going by the descriptions,
    ''' Delay stands for active, IsReaded for read and DelayIsOver for overdue, each again in 16x16
    ''' and 32x32.
    ''' </summary>
    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Erinnerung - aktiv' aus.")>
    Public Property img_small_Reminder_RepeateInfo_Delay As Image
        Get
            Return _img_small_Reminder_RepeateInfo_Delay
        End Get
        Set(value As Image)
            _img_small_Reminder_RepeateInfo_Delay = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
      Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Erinnerung - aktiv' aus.")>
    Public Property img_big_Reminder_RepeateInfo_Delay As Image
        Get
            Return _img_big_Reminder_RepeateInfo_Delay
        End Get
        Set(value As Image)
            _img_big_Reminder_RepeateInfo_Delay = value
        End Set
    End Property

    ''' <summary>
    ''' The read state has a 16x16 and a 32x32 entry like the other two states. All three states
    ''' together take six assignments before every state image is set.
    ''' </summary>
    <CategoryAttribute("Reminder"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Erinnerung - gelesen' aus.")>
    Public Property img_small_Reminder_RepeateInfo_IsReaded As Image
        Get
            Return _img_small_Reminder_RepeateInfo_IsReaded
        End Get
        Set(value As Image)
            _img_small_Reminder_RepeateInfo_IsReaded = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
      Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Erinnerung - gelesen' aus.")>
    Public Property img_big_Reminder_RepeateInfo_IsReaded As Image
        Get
            Return _img_big_Reminder_RepeateInfo_IsReaded
        End Get
        Set(value As Image)
            _img_big_Reminder_RepeateInfo_IsReaded = value
        End Set
    End Property

    ''' <summary>
    ''' The overdue state again has two entries. Nothing here picks between small and big; that
    ''' choice belongs to the code that reads them.
    ''' </summary>
    <CategoryAttribute("Reminder"),
 Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiedervorlage - Erinnerung - überfällig' aus.")>
    Public Property img_small_Reminder_RepeateInfo_DelayIsOver As Image
        Get
            Return _img_small_Reminder_RepeateInfo_DelayIsOver
        End Get
        Set(value As Image)
            _img_small_Reminder_RepeateInfo_DelayIsOver = value
        End Set
    End Property

    <CategoryAttribute("Reminder"),
 Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel für 'Wiedervorlage - Erinnerung - überfällig' aus.")>
    Public Property img_big_Reminder_RepeateInfo_DelayIsOver As Image
        Get
            Return _img_big_Reminder_RepeateInfo_DelayIsOver
        End Get
        Set(value As Image)
            _img_big_Reminder_RepeateInfo_DelayIsOver = value
        End Set
    End Property

    ''' <summary>
    ''' Going by the descriptions, Positive means a finished reminder and Negative one that is not
    ''' finished. Fore and back colour are separate settings for each state, and all four share the
    ''' "Reminder" category with the priority images.
    ''' </summary>
    <CategoryAttribute("Reminder"),
 Description("Hiermit wählen Sie die Schriftfarbe für Wiedervorlagen 'Positive (erledigt)' aus.")>
    Public Property ReminderForeColor_Positive As Color
        Get
            ' An unset colour comes back as Color.Empty. Test it with IsEmpty, because
            ' Color.FromArgb(0, 0, 0, 0) has the same zero ARGB value yet does not compare equal
            ' to Color.Empty.
            Return _ReminderForeColor_Positive
        End Get
        Set(value As Color)
            ' Color is a structure, so the value is copied in and the getter returns a copy. A
            ' changed colour only takes effect when it is assigned through this setter.
            _ReminderForeColor_Positive = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any colour, transparent ones included. Color.FromArgb(0, 255, 0, 0) is
    ''' stored as given even though an alpha of 0 draws nothing.
    ''' </summary>
    <CategoryAttribute("Reminder"),
 Description("Hiermit wählen Sie die Schriftfarbe für Wiedervorlagen 'Negative (nicht erledigt)' aus.")>
    Public Property ReminderForeColor_Negative As Color
        Get
            Return _ReminderForeColor_Negative
        End Get
        Set(value As Color)
            _ReminderForeColor_Negative = value
        End Set
    End Property

    ''' <summary>
    ''' Fore and back colours of one state are not checked against each other. White for both
    ''' ReminderForeColor_Positive and ReminderBackColor_Positive is stored without complaint, and
    ''' text would then match its background wherever the two are used together.
    ''' </summary>
    <CategoryAttribute("Reminder"),
 Description("Hiermit wählen Sie die Hintergrundfarbe für Wiedervorlagen 'Positive (erledigt)' aus.")>
    Public Property ReminderBackColor_Positive As Color
        Get
            Return _ReminderBackColor_Positive
        End Get
        Set(value As Color)
            _ReminderBackColor_Positive = value
        End Set
    End Property

    ''' <summary>
    ''' For a Color property the PropertyGrid offers the colour picker and ColorConverter. A user
    ''' can enter a named colour such as Red or a triple such as 255, 0, 0, and the result reaches
    ''' this setter as a Color.
    ''' </summary>
    <CategoryAttribute("Reminder"),
 Description("Hiermit wählen Sie die Hintergrundfarbe für Wiedervorlagen 'Negative (nicht erledigt)' aus.")>
    Public Property ReminderBackColor_Negative As Color
        Get
            Return _ReminderBackColor_Negative
        End Get
        Set(value As Color)
            _ReminderBackColor_Negative = value
        End Set
    End Property

#End Region

#Region "2. A: Image - Ticket"

    ''' <summary>
    ''' Each ticket state comes as a 16x16 "Small" and a 64x64 "Big" image. The states are opened,
    ''' open and waiting for outside information, open and in process, closed, and closed
    ''' automatically.
    ''' </summary>
    <CategoryAttribute("Ticket"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Status - Eröffnet' aus.")>
    Public Property img_Ticket_State_Opened_Small As Image
        Get
            Return _img_Ticket_State_Opened_Small
        End Get
        Set(value As Image)
            _img_Ticket_State_Opened_Small = value
        End Set
    End Property

    ''' <summary>
    ''' Despite "Intern" in the name, the description for this state reads as waiting for
    ''' information from outside.
    ''' </summary>
    <CategoryAttribute("Ticket"),
   Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Status - Offen - warten auf Info von Extern' aus.")>
    Public Property img_Ticket_State_Open_InternIsWaiting_Small As Image
        Get
            ' State images and TicketText images share the Ticket category, so the grid shows both
            ' kinds in one group.
            Return _img_Ticket_State_Open_InternIsWaiting_Small
        End Get
        Set(value As Image)
            ' The instance assigned here is the one later returned for this state. Swapping the
            ' picture at run time only needs a new assignment, because no cache in this class
            ' holds the old one.
            _img_Ticket_State_Open_InternIsWaiting_Small = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Status - Offen - in Bearbeitung' aus.")>
    Public Property img_Ticket_State_Open_InProcess_Small As Image
        Get
            Return _img_Ticket_State_Open_InProcess_Small
        End Get
        Set(value As Image)
            _img_Ticket_State_Open_InProcess_Small = value
        End Set
    End Property

    ''' <summary>
    ''' Closed and Closed_Automatic are separate entries, so an automatically closed ticket can
    ''' carry its own image instead of the plain closed one.
    ''' </summary>
    <CategoryAttribute("Ticket"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Status - Geschlossen' aus.")>
    Public Property img_Ticket_State_Closed_Small As Image
        Get
            Return _img_Ticket_State_Closed_Small
        End Get
        Set(value As Image)
            _img_Ticket_State_Closed_Small = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Status - Geschlossen - Automatisch' aus.")>
    Public Property img_Ticket_State_Closed_Automatic_Small As Image
        Get
            Return _img_Ticket_State_Closed_Automatic_Small
        End Get
        Set(value As Image)
            _img_Ticket_State_Closed_Automatic_Small = value
        End Set
    End Property

    ''' <summary>
    ''' Ticket "Big" images are 64x64 by their descriptions, twice the 32x32 of the "big" reminder
    ''' images. The word "big" in a name does not mean one size across groups.
    ''' </summary>
    <CategoryAttribute("Ticket"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Ticket - Status - Eröffnet' aus.")>
    Public Property img_Ticket_State_Opened_Big As Image
        Get
            ' A 64x64 Big ticket image has 4096 pixels, sixteen times the 256 of its 16x16 Small
            ' partner. A Small image scaled up to Big size is therefore enlarged fourfold on each
            ' edge.
            Return _img_Ticket_State_Opened_Big
        End Get
        Set(value As Image)
            _img_Ticket_State_Opened_Big = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
   Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Ticket - Status - Offen - warten auf Info von Extern' aus.")>
    Public Property img_Ticket_State_Open_InternIsWaiting_Big As Image
        Get
            Return _img_Ticket_State_Open_InternIsWaiting_Big
        End Get
        Set(value As Image)
            _img_Ticket_State_Open_InternIsWaiting_Big = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Ticket - Status - Offen - in Bearbeitung' aus.")>
    Public Property img_Ticket_State_Open_InProcess_Big As Image
        Get
            Return _img_Ticket_State_Open_InProcess_Big
        End Get
        Set(value As Image)
            _img_Ticket_State_Open_InProcess_Big = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Ticket - Status - Geschlossen' aus.")>
    Public Property img_Ticket_State_Closed_Big As Image
        Get
            Return _img_Ticket_State_Closed_Big
        End Get
        Set(value As Image)
            _img_Ticket_State_Closed_Big = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
  Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'Ticket - Status - Geschlossen - Automatisch' aus.")>
    Public Property img_Ticket_State_Closed_Automatic_Big As Image
        Get
            Return _img_Ticket_State_Closed_Automatic_Big
        End Get
        Set(value As Image)
            ' Like its Small partner, this setter stores the reference without any check. The Big
            ' automatic-close image may stay Nothing while the Small one is set.
            _img_Ticket_State_Closed_Automatic_Big = value
        End Set
    End Property


    ''' <summary>
    ''' Intern and Extern mark where a ticket text came from. These two exist only at 16x16, while
    ''' the send-state images below exist only at 64x64.
    ''' </summary>
    <CategoryAttribute("Ticket"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Information / Ticket-Text von Intern' aus.")>
    Public Property img_TicketText_Intern As Image
        Get
            Return _img_TicketText_Intern
        End Get
        Set(value As Image)
            _img_TicketText_Intern = value
        End Set
    End Property

    <CategoryAttribute("Ticket"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Ticket - Information / Ticket-Text von Extern' aus.")>
    Public Property img_TicketText_Extern As Image
        Get
            Return _img_TicketText_Extern
        End Get
        Set(value As Image)
            _img_TicketText_Extern = value
        End Set
    End Property

    ''' <summary>
    ''' SendError is for a ticket text whose sending failed, and SendWait, below, for one that has
    ''' not been sent yet.
    ''' </summary>
    <CategoryAttribute("Ticket"),
Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'TicketText - Fehler beim Versand' aus.")>
    Public Property img_TicketText_SendError_Big As Image
        Get
            Return _img_TicketText_SendError_Big
        End Get
        Set(value As Image)
            _img_TicketText_SendError_Big = value
        End Set
    End Property

    ''' <summary>
    ''' SendWait and SendError are separate settings. A text still waiting to be sent and one whose
    ''' sending failed look different only if the two are given different pictures.
    ''' </summary>
    <CategoryAttribute("Ticket"),
Description("Bitte wählen Sie ein Bild mit der Größe von 64x64 Pixel für 'TicketText - wurde noch nicht versand' aus.")>
    Public Property img_TicketText_SendWait_Big As Image
        Get
            Return _img_TicketText_SendWait_Big
        End Get
        Set(value As Image)
            _img_TicketText_SendWait_Big = value
        End Set
    End Property


#End Region

#Region "4. A: Image - StatusWork"

    ''' <summary>
    ''' The StatusWork images stand for work steps on records: saving, deleting, ready, searching,
    ''' loading into a ListView and checking for existing records. All of them are 16x16.
    ''' </summary>
    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'speicher Datensätze' aus.")>
    Public Property img_SaveDs As Image
        Get
            Return _img_SaveDs
        End Get
        Set(value As Image)
            _img_SaveDs = value
        End Set
    End Property

    ''' <summary>
    ''' Deleting, like saving, has only one image; this group offers no second size.
    ''' </summary>
    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'lösche Datensätze' aus.")>
    Public Property img_DeleteDs As Image
        Get
            Return _img_DeleteDs
        End Get
        Set(value As Image)
            _img_DeleteDs = value
        End Set
    End Property

    ''' <summary>
    ''' img_ReadyDs is the one StatusWork entry whose description names no work on records, only the
    ''' ready state.
    ''' </summary>
    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Bereit' aus.")>
    Public Property img_ReadyDs As Image
        Get
            Return _img_ReadyDs
        End Get
        Set(value As Image)
            _img_ReadyDs = value
        End Set
    End Property

    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'suche und hole Datensätze' aus.")>
    Public Property img_SearchDs As Image
        Get
            Return _img_SearchDs
        End Get
        Set(value As Image)
            _img_SearchDs = value
        End Set
    End Property

    ''' <summary>
    ''' This property only supplies the image; it does not fill or touch any list itself.
    ''' </summary>
    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'lade Datensätze in ListView' aus.")>
    Public Property img_LoadListDs As Image
        Get
            Return _img_LoadListDs
        End Get
        Set(value As Image)
            _img_LoadListDs = value
        End Set
    End Property

    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'prüfe auf vorhandene Datensätze' aus.")>
    Public Property img_CheckIfRecordExistDs As Image
        Get
            Return _img_CheckIfRecordExistDs
        End Get
        Set(value As Image)
            _img_CheckIfRecordExistDs = value
        End Set
    End Property

    ''' <summary>
    ''' img_CheckIfRecordExistDs and img_CheckIfRecordDeleteDs carry the same help text. In the grid
    ''' only the property name tells the two entries apart.
    ''' </summary>
    <CategoryAttribute("StatusWork"),
Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'prüfe auf vorhandene Datensätze' aus.")>
    Public Property img_CheckIfRecordDeleteDs As Image
        Get
            Return _img_CheckIfRecordDeleteDs
        End Get
        Set(value As Image)
            _img_CheckIfRecordDeleteDs = value
        End Set
    End Property

#End Region

#End Region

#Region "B: ImageSerien"

#Region "1. B: ImageSerien"

    ''' <summary>
    ''' Unlike the entries above, the import and export settings hold an ImageImportStyle series
    ''' rather than a single Image. The four import entries cover new, changed, unchanged and
    ''' deleted records.
    ''' </summary>
    <CategoryAttribute("Import"),
  Description("Hier definieren Sie die Bildserie welches den Import für neue Datensätze darstellt")>
    Public Property img_Import_New As ImageImportStyle
        Get
            ' The getter returns the stored ImageImportStyle as it is. Whatever that value
            ' contains is reached through the value itself, not through this class.
            Return _img_Import_New
        End Get
        Set(value As ImageImportStyle)
            ' No editor or converter attribute is set on these properties, so the grid handles
            ' ImageImportStyle with whatever that type declares itself.
            _img_Import_New = value
        End Set
    End Property

    <CategoryAttribute("Import"),
  Description("Hier definieren Sie die Bildserie welches den Import für zu ändernde Datensätze darstellt")>
    Public Property img_Import_Change As ImageImportStyle
        Get
            Return _img_Import_Change
        End Get
        Set(value As ImageImportStyle)
            _img_Import_Change = value
        End Set
    End Property

    ''' <summary>
    ''' By the descriptions, Unchange is for records the import leaves as they are, while Change is
    ''' for records that are to be changed.
    ''' </summary>
    <CategoryAttribute("Import"),
  Description("Hier definieren Sie die Bildserie welches den Import für nicht veränderte Datensätze darstellt")>
    Public Property img_Import_Unchange As ImageImportStyle
        Get
            Return _img_Import_Unchange
        End Get
        Set(value As ImageImportStyle)
            _img_Import_Unchange = value
        End Set
    End Property

    ''' <summary>
    ''' Delete is for records the import is to remove. Assigning it does not affect the other three
    ''' import settings.
    ''' </summary>
    <CategoryAttribute("Import"),
  Description("Hier definieren Sie die Bildserie welches den Import für zu löschende Datensätze darstellt")>
    Public Property img_Import_Delete As ImageImportStyle
        Get
            Return _img_Import_Delete
        End Get
        Set(value As ImageImportStyle)
            _img_Import_Delete = value
        End Set
    End Property


    ''' <summary>
    ''' Export uses the same ImageImportStyle type as the import series but has its own "Export"
    ''' category, so the grid shows it apart from them.
    ''' </summary>
    <CategoryAttribute("Export"),
Description("Hier definieren Sie die Bildserie welches den Export darstellt")>
    Public Property img_Export As ImageImportStyle
        Get
            Return _img_Export
        End Get
        Set(value As ImageImportStyle)
            _img_Export = value
        End Set
    End Property

#End Region

#End Region

#Region "C: MessageBox"

#Region "1. C: MessageBox"

    ''' <summary>
    ''' All message-box logos are 32x32. "None" is described as the general logo, beside the ones
    ''' for stop, info and question.
    ''' </summary>
    <CategoryAttribute("MessageBox"),
    Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel als Logo 'Allgemein' aus.")>
    Public Property img_MsgBox_None As Image
        Get
            Return _img_MsgBox_None
        End Get
        Set(value As Image)
            _img_MsgBox_None = value
        End Set
    End Property

    ''' <summary>
    ''' The 32x32 logo size matches the big reminder images but not the 64x64 big ticket images.
    ''' Reusing a big ticket image here means drawing it at half its described edge.
    ''' </summary>
    <CategoryAttribute("MessageBox"),
 Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel als Logo 'Stop' aus.")>
    Public Property img_MsgBox_Stop As Image
        Get
            Return _img_MsgBox_Stop
        End Get
        Set(value As Image)
            _img_MsgBox_Stop = value
        End Set
    End Property

    ''' <summary>
    ''' Stop, Info and the question logo below are three independent settings. None of them falls
    ''' back to img_MsgBox_None when it is empty.
    ''' </summary>
    <CategoryAttribute("MessageBox"),
 Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel als Logo 'Info' aus.")>
    Public Property img_MsgBox_Info As Image
        Get
            Return _img_MsgBox_Info
        End Get
        Set(value As Image)
            _img_MsgBox_Info = value
        End Set
    End Property

    <CategoryAttribute("MessageBox"),
 Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel als Logo 'Frage' aus.")>
    Public Property img_MsgBox_QuestionMark As Image
        Get
            Return _img_MsgBox_QuestionMark
        End Get
        Set(value As Image)
            ' Each of the sixty-two properties in this class reads and writes exactly one of the
            ' private fields declared at the top, and no two properties share a field.
            _img_MsgBox_QuestionMark = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
