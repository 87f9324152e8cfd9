Imports System.ComponentModel
Imports System.Drawing.Design

''' <summary>
''' Stellt die allgemeinen CI-Richtlinien bzw. die grundlegenden Einstellungen ein (Öffentlich).
''' </summary>
Partial Public Class StyleSheetOptions
    ' Backing fields of the properties below.
    Private _img_MsgBox_ExclamationMark As Image
    ''' <summary>
    ''' The four ImageStyle fields back the UpDown and Search properties. No initialiser is written
    ''' and no constructor in this file assigns them, so each starts with whatever default the
    ''' ImageStyle type itself gives.
    ''' </summary>
    Private _img_Up As ImageStyle
    Private _img_Down As ImageStyle
    ''' <summary>
    ''' _img_Search_Loading and _img_Search_LoadingLarge are separate fields. Assigning one leaves
    ''' the other unchanged, so a sheet that wants both loading indicators set must assign each of
    ''' them.
    ''' </summary>
    Private _img_Search_Loading As ImageStyle
    Private _img_Search_LoadingLarge As ImageStyle
    ''' <summary>
    ''' No Image field in this file has an initialiser, so each holds Nothing until its property is
    ''' set. A consumer that passes an unset entry straight to Graphics.DrawImage gets an
    ''' ArgumentNullException, because that method rejects a Nothing image.
    ''' </summary>
    Private _img_StatusMessageUnread As Image
    Private _img_StatusMessageRead As Image
    ''' <summary>
    ''' The three folder fields for mailbox, inbox and outbox do not depend on the read and unread
    ''' message fields above them. Choosing a folder icon supplies no message icon, and the reverse
    ''' is also true.
    ''' </summary>
    Private _img_MessagingMailbox As Image
    Private _img_MessagingInbox As Image
    Private _img_MessagingOutbox As Image
    ''' <summary>
    ''' The three DockPanel fields are separate images. The left and right docking images are not
    ''' derived from each other by flipping or rotating, so each one has to be supplied.
    ''' </summary>
    Private _img_DockPanel_DropDown As Image
    Private _img_DockPanel_DockToLeft As Image
    Private _img_DockPanel_DockToRight As Image
    ''' <summary>
    ''' The 25 call-state image fields run from here to _img_Status_InternalDisconnected. First come
    ''' five single states without a direction, then four direction sets (InboundAcd, Inbound,
    ''' Outbound, Internal) of five states each: 5 + 4 × 5 = 25. The properties below follow the
    ''' same order.
    ''' </summary>
    Private _img_Status_Unknown As Image
    Private _img_Status_ListeningToAcdGreeting As Image
    Private _img_Status_WaitingInQueue As Image
    Private _img_Status_ListeningToMailbox As Image
    Private _img_Status_TalkingToMailbox As Image
    ''' <summary>
    ''' The InboundAcd set starts here and is kept apart from the plain Inbound set below. An ACD
    ''' call and a direct inbound call in the same state, such as Ringback, read two different
    ''' fields.
    ''' </summary>
    Private _img_Status_InboundAcdRingback As Image
    Private _img_Status_InboundAcdMissed As Image
    Private _img_Status_InboundAcdConnected As Image
    Private _img_Status_InboundAcdConnecting As Image
    Private _img_Status_InboundAcdDisconnected As Image
    Private _img_Status_InboundRingback As Image
    Private _img_Status_InboundMissed As Image
    Private _img_Status_InboundConnected As Image
    Private _img_Status_InboundConnecting As Image
    Private _img_Status_InboundDisconnected As Image
    Private _img_Status_OutboundRingback As Image
    Private _img_Status_OutboundMissed As Image
    Private _img_Status_OutboundConnected As Image
    Private _img_Status_OutboundConnecting As Image
    Private _img_Status_OutboundDisconnected As Image
    Private _img_Status_InternalRingback As Image
    Private _img_Status_InternalMissed As Image
    Private _img_Status_InternalConnected As Image
    Private _img_Status_InternalConnecting As Image
    Private _img_Status_InternalDisconnected As Image
    ''' <summary>
    ''' No Color field has an initialiser, so each starts as Color.Empty, the default value of the
    ''' structure. IsEmpty is True and A, R, G and B are all 0, so filling with an unset colour uses
    ''' alpha 0, not opaque black.
    ''' </summary>
    Private _StatusColor_CallAgentReady As System.Drawing.Color
    Private _StatusColor_CallAgentNotReady As System.Drawing.Color
    Private _StatusColor_CallAgentPause As System.Drawing.Color
    Private _StatusColor_CallAgentShortPause As System.Drawing.Color
    Private _StatusColor_CallAgentReworking As System.Drawing.Color
    Private _StatusColor_CallAgentInbound As System.Drawing.Color
    Private _StatusColor_CallAgentOutbound As System.Drawing.Color
    Private _StatusColor_CallAgentInternalInbound As System.Drawing.Color
    Private _StatusColor_CallAgentInternalOutbound As System.Drawing.Color
    ''' <summary>
    ''' _StatusColor_CallAgentPauseByACD is one of the fourteen agent status colours declared here,
    ''' and it is stored separately from _StatusColor_CallAgentPause and
    ''' _StatusColor_CallAgentShortPause. The three pause-related colours share no storage.
    ''' </summary>
    Private _StatusColor_CallAgentPauseByACD As System.Drawing.Color
    Private _StatusColor_CallAgentMeetingIntern As System.Drawing.Color
    Private _StatusColor_CallAgentMeetingExtern As System.Drawing.Color
    Private _StatusColor_CallAgentOutOfOffice As System.Drawing.Color
    Private _StatusColor_CallAgentRingback As System.Drawing.Color
    ''' <summary>
    ''' The four StateColor fields (unknown, available, warning, unavailable) form a scale of their
    ''' own beside the fourteen agent StatusColor fields. No field is shared between the two sets,
    ''' so giving "available" and "ready" the same colour means setting both entries.
    ''' </summary>
    Private _StateColor_StateUnknown As System.Drawing.Color
    Private _StateColor_StateAvailable As System.Drawing.Color
    Private _StateColor_StateWarning As System.Drawing.Color
    Private _StateColor_StateUnavailable As System.Drawing.Color
    ''' <summary>
    ''' The nine FileBrowser image fields start as Nothing, like every other Image field here.
    ''' _img_Unknown is stored apart from _img_Status_Unknown, so setting one has no effect on the
    ''' other.
    ''' </summary>
    Private _img_Unknown As Image
    Private _img_Folder As Image
    Private _img_Disk As Image
    Private _img_Drive As Image
    Private _img_DriveNetwork As Image
    Private _img_DriveCd As Image
    Private _img_Ram As Image
    Private _img_Accept As Image
    Private _img_File As Image

#Region "Eigenschaften (öffentlich)"

#Region "MessageBox - Einstellungen"

    ''' <summary>
    ''' Every property in this class stores and returns its value unchanged. No setter checks the
    ''' value, raises a change notification or touches the value it replaces, so the pixel sizes
    ''' named in each Description are only guidance for whoever picks the image in the property
    ''' grid. Nothing is accepted and later returned as Nothing.
    ''' </summary>
    <Category("MessageBox"), Description("Bitte wählen Sie ein Bild mit der Größe von 32x32 Pixel als Logo 'Nachricht' aus.")>
    Public Property img_MsgBox_ExclamationMark() As Image
        Get
            ' No DisplayName attribute is set, so the grid shows the property name itself, such as
            ' img_MsgBox_ExclamationMark. Renaming a property changes what the user sees there as
            ' well as every caller.
            Return _img_MsgBox_ExclamationMark
        End Get
        Set(ByVal value As Image)
            ' Image is a reference type, so this keeps the caller's instance rather than a copy.
            ' Disposing it elsewhere leaves this property holding a disposed image, and the image
            ' it replaces is not disposed here.
            _img_MsgBox_ExclamationMark = value
        End Set
    End Property

#End Region

#Region "UpDown"

    ''' <summary>
    ''' The UpDown and Search entries are typed as ImageStyle instead of Image, so they are edited
    ''' and assigned as ImageStyle values, not as single bitmaps like the other icon properties.
    ''' </summary>
    <Category("UpDown"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach Oben' aus.")>
    Public Property img_Up() As ImageStyle
        Get
            ' Returns the stored ImageStyle without change. Whether callers receive a shared
            ' instance or a copy depends on how ImageStyle is declared, not on anything in this
            ' getter.
            Return _img_Up
        End Get
        Set(ByVal value As ImageStyle)
            ' The value is assigned without being compared to the current one, so setting the same
            ' value again is a plain overwrite with no further effect.
            _img_Up = value
        End Set
    End Property
    ''' <summary>
    ''' img_Down is in the same UpDown category as img_Up, so both show as one pair in the grid. Its
    ''' Description differs only in the direction word, 'nach unten' against 'nach Oben'.
    ''' </summary>
    <Category("UpDown"), Description("Bitte wählen Sie die Bildserie mit der Größe von 16x16 Pixel als 'nach unten' aus.")>
    Public Property img_Down() As ImageStyle
        Get
            Return _img_Down
        End Get
        Set(ByVal value As ImageStyle)
            ' Setting img_Down never touches _img_Up. The two arrows are kept in step only if a
            ' caller assigns both of them.
            _img_Down = value
        End Set
    End Property

#End Region

#Region "Searching"
    ''' <summary>
    ''' The trailing underscore is an explicit line continuation. Attributes without it rely on
    ''' implicit continuation after the closing bracket, and both forms attach the attribute to the
    ''' property on the next line.
    ''' </summary>
    <Category("Search"), Description("Bitte wählen Sie das Bild für 'Wird geladen' mit der Größe von 16x16 Pixel aus.")> _
    Public Property img_Search_Loading() As ImageStyle
        Get
            ' Until something is assigned, this returns the ImageStyle default that the backing
            ' field started with.
            Return _img_Search_Loading
        End Get
        Set(ByVal value As ImageStyle)
            _img_Search_Loading = value
        End Set
    End Property
    ''' <summary>
    ''' This attribute has the same Description text as img_Search_Loading, including the 16x16
    ''' size. The help pane therefore shows identical text for both entries, and only the property
    ''' name tells them apart.
    ''' </summary>
    <Category("Search"), Description("Bitte wählen Sie das Bild für 'Wird geladen' mit der Größe von 16x16 Pixel aus.")>
    Public Property img_Search_LoadingLarge() As ImageStyle
        Get
            Return _img_Search_LoadingLarge
        End Get
        Set(ByVal value As ImageStyle)
            ' Assigning the large loading style replaces only _img_Search_LoadingLarge. The
            ' smaller img_Search_Loading keeps its own value.
            _img_Search_LoadingLarge = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' The Messaging properties sit outside any #Region. Regions only fold the editor view; the
    ''' grid groups entries by the Category string alone.
    ''' </summary>
    <Category("Messaging"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches eine ungelesene Nachricht darstellt")>
    Public Property img_StatusMessageUnread() As Image
        Get
            ' Returns Nothing until an unread icon is assigned. Read and unread are separate
            ' fields, so choosing an icon for one state does not fill in the other.
            Return _img_StatusMessageUnread
        End Get
        Set(ByVal value As Image)
            ' A Nothing value is accepted and clears the entry. The next read of
            ' img_StatusMessageUnread then returns Nothing again.
            _img_StatusMessageUnread = value
        End Set
    End Property
    ''' <summary>
    ''' The German help texts in this class are shown word for word in the grid's description pane.
    ''' Editing a Description changes only that help text, not the property name or the group the
    ''' entry is listed under.
    ''' </summary>
    <Category("Messaging"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches eine gelesene Nachricht darstellt")>
    Public Property img_StatusMessageRead() As Image
        Get
            Return _img_StatusMessageRead
        End Get
        Set(ByVal value As Image)
            _img_StatusMessageRead = value
        End Set
    End Property
    <Category("Messaging"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches den Nachrichtenordner darstellt")>
    Public Property img_MessagingMailbox() As Image
        Get
            ' Returns the last image assigned, or Nothing. The mailbox icon is not built from the
            ' inbox or outbox icons.
            Return _img_MessagingMailbox
        End Get
        Set(ByVal value As Image)
            _img_MessagingMailbox = value
        End Set
    End Property
    <Category("Messaging"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches den Nachrichteneingang darstellt")>
    Public Property img_MessagingInbox() As Image
        Get
            ' Inbox and outbox are stored separately, so a sheet can give them different images,
            ' or leave one set and the other Nothing.
            Return _img_MessagingInbox
        End Get
        Set(ByVal value As Image)
            _img_MessagingInbox = value
        End Set
    End Property
    <Category("Messaging"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches den Nachrichtenausgang darstellt")>
    Public Property img_MessagingOutbox() As Image
        Get
            Return _img_MessagingOutbox
        End Get
        Set(ByVal value As Image)
            _img_MessagingOutbox = value
        End Set
    End Property

#Region "DockPanel"
    ''' <summary>
    ''' A property joins an existing grid group only if its Category text matches exactly. A
    ''' different spelling here would open a separate group beside DockPanel.
    ''' </summary>
    <Category("DockPanel"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches, eine Dropdown-Symbol in einem Dockpanel darstellt")>
    Public Property img_DockPanel_DropDown() As Image
        Get
            ' Returns the same Image instance that was last assigned, so every reader of
            ' img_DockPanel_DropDown draws that one shared object.
            Return _img_DockPanel_DropDown
        End Get
        Set(ByVal value As Image)
            _img_DockPanel_DropDown = value
        End Set
    End Property
    ''' <summary>
    ''' DockToLeft, DockToRight and DropDown all carry the DockPanel category and the same 16x16
    ''' guidance, and so appear together in one grid group.
    ''' </summary>
    <Category("DockPanel"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches, eine DockToLeft-Symbol in einem Dockpanel darstellt")>
    Public Property img_DockPanel_DockToLeft() As Image
        Get
            Return _img_DockPanel_DockToLeft
        End Get
        Set(ByVal value As Image)
            _img_DockPanel_DockToLeft = value
        End Set
    End Property
    <Category("DockPanel"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches, eine DockToRight-Symbol in einem Dockpanel darstellt")>
    Public Property img_DockPanel_DockToRight() As Image
        Get
            ' Returns Nothing until set, even when img_DockPanel_DockToLeft has a value, because
            ' the right-hand image has its own field.
            Return _img_DockPanel_DockToRight
        End Get
        Set(ByVal value As Image)
            _img_DockPanel_DockToRight = value
        End Set
    End Property
#End Region

#Region "CallCenter - Status Icon"

    ''' <summary>
    ''' These call-state icons are described as 23x12, not square like the 16x16 icons elsewhere.
    ''' Nothing in this class scales or checks the image, so a wrongly sized image is passed on as
    ''' it is.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Unbekannt (Fehler?)' darstellt")> _
    Public Property img_Status_Unknown() As Image
        Get
            ' Each call-state entry stands alone. Leaving img_Status_Unknown unset does not make
            ' any other status image take its place within this class.
            Return _img_Status_Unknown
        End Get
        Set(ByVal value As Image)
            _img_Status_Unknown = value
        End Set
    End Property
    ''' <summary>
    ''' The entries from Unknown to TalkingToMailbox have no direction suffix. The twenty entries
    ''' after them each end in one of the four direction names.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Hört Begrüßungsansage' darstellt")> _
    Public Property img_Status_ListeningToAcdGreeting() As Image
        Get
            Return _img_Status_ListeningToAcdGreeting
        End Get
        Set(ByVal value As Image)
            _img_Status_ListeningToAcdGreeting = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Befindet sich in Warteschlange' darstellt")> _
    Public Property img_Status_WaitingInQueue() As Image
        Get
            Return _img_Status_WaitingInQueue
        End Get
        Set(ByVal value As Image)
            _img_Status_WaitingInQueue = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Hört Mailboxansage' darstellt")> _
    Public Property img_Status_ListeningToMailbox() As Image
        Get
            Return _img_Status_ListeningToMailbox
        End Get
        Set(ByVal value As Image)
            _img_Status_ListeningToMailbox = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Spricht auf Mailbox' darstellt")> _
    Public Property img_Status_TalkingToMailbox() As Image
        Get
            Return _img_Status_TalkingToMailbox
        End Get
        Set(ByVal value As Image)
            _img_Status_TalkingToMailbox = value
        End Set
    End Property
    ''' <summary>
    ''' Each entry of this set names its set in parentheses in the Description, as '(InboundAcd)'.
    ''' Apart from the property name, that help text is the only thing in the grid that tells the
    ''' direction sets apart.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Rückfrage (InboundAcd)' darstellt")> _
    Public Property img_Status_InboundAcdRingback() As Image
        Get
            Return _img_Status_InboundAcdRingback
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundAcdRingback = value
        End Set
    End Property
    ''' <summary>
    ''' In every direction set, Missed, Connected, Connecting and Disconnected follow Ringback in
    ''' the same order. Keeping that order when adding a state keeps the four sets easy to compare
    ''' line by line.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Keine Verbindung (InboundAcd)' darstellt")> _
    Public Property img_Status_InboundAcdMissed() As Image
        Get
            Return _img_Status_InboundAcdMissed
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundAcdMissed = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbunden (InboundAcd)' darstellt")> _
    Public Property img_Status_InboundAcdConnected() As Image
        Get
            Return _img_Status_InboundAcdConnected
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundAcdConnected = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbinde (InboundAcd)' darstellt")> _
    Public Property img_Status_InboundAcdConnecting() As Image
        Get
            Return _img_Status_InboundAcdConnecting
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundAcdConnecting = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Getrennt (InboundAcd)' darstellt")> _
    Public Property img_Status_InboundAcdDisconnected() As Image
        Get
            Return _img_Status_InboundAcdDisconnected
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundAcdDisconnected = value
        End Set
    End Property

    ''' <summary>
    ''' The Inbound, Outbound and Internal sets repeat the same five states (Ringback, Missed,
    ''' Connected, Connecting, Disconnected) as the InboundAcd set. A new call direction needs all
    ''' five to keep the sets parallel.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Rückfrage (Inbound)' darstellt")> _
    Public Property img_Status_InboundRingback() As Image
        Get
            ' img_Status_InboundRingback and img_Status_InboundAcdRingback are different entries.
            ' This class never falls back from one to the other, so both need an image if both
            ' kinds of call are shown.
            Return _img_Status_InboundRingback
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundRingback = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Keine Verbindung (Inbound)' darstellt")> _
    Public Property img_Status_InboundMissed() As Image
        Get
            ' Returns Nothing until set. The Missed images of the other direction sets are
            ' separate and give no default here.
            Return _img_Status_InboundMissed
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundMissed = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbunden (Inbound)' darstellt")> _
    Public Property img_Status_InboundConnected() As Image
        Get
            Return _img_Status_InboundConnected
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundConnected = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbinde (Inbound)' darstellt")> _
    Public Property img_Status_InboundConnecting() As Image
        Get
            Return _img_Status_InboundConnecting
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundConnecting = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Getrennt (Inbound)' darstellt")> _
    Public Property img_Status_InboundDisconnected() As Image
        Get
            Return _img_Status_InboundDisconnected
        End Get
        Set(ByVal value As Image)
            _img_Status_InboundDisconnected = value
        End Set
    End Property

    ''' <summary>
    ''' The Outbound set starts here with the same five-state pattern as InboundAcd and Inbound. Its
    ''' Descriptions end in '(Outbound)'.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Rückfrage (Outbound)' darstellt")> _
    Public Property img_Status_OutboundRingback() As Image
        Get
            Return _img_Status_OutboundRingback
        End Get
        Set(ByVal value As Image)
            _img_Status_OutboundRingback = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Keine Verbindung (Outbound)' darstellt")> _
    Public Property img_Status_OutboundMissed() As Image
        Get
            Return _img_Status_OutboundMissed
        End Get
        Set(ByVal value As Image)
            ' Assigning replaces only the outbound missed image. The missed images for the
            ' InboundAcd, Inbound and Internal sets stay as they were.
            _img_Status_OutboundMissed = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbunden (Outbound)' darstellt")> _
    Public Property img_Status_OutboundConnected() As Image
        Get
            Return _img_Status_OutboundConnected
        End Get
        Set(ByVal value As Image)
            _img_Status_OutboundConnected = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbinde (Outbound)' darstellt")> _
    Public Property img_Status_OutboundConnecting() As Image
        Get
            Return _img_Status_OutboundConnecting
        End Get
        Set(ByVal value As Image)
            _img_Status_OutboundConnecting = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Getrennt (Outbound)' darstellt")> _
    Public Property img_Status_OutboundDisconnected() As Image
        Get
            Return _img_Status_OutboundDisconnected
        End Get
        Set(ByVal value As Image)
            _img_Status_OutboundDisconnected = value
        End Set
    End Property

    ''' <summary>
    ''' The Internal set starts here and completes the fourth group of five. Its Descriptions end in
    ''' '(Internal)'.
    ''' </summary>
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Rückfrage (Internal)' darstellt")> _
    Public Property img_Status_InternalRingback() As Image
        Get
            Return _img_Status_InternalRingback
        End Get
        Set(ByVal value As Image)
            _img_Status_InternalRingback = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Keine Verbindung (Internal)' darstellt")> _
    Public Property img_Status_InternalMissed() As Image
        Get
            Return _img_Status_InternalMissed
        End Get
        Set(ByVal value As Image)
            _img_Status_InternalMissed = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbunden (Internal)' darstellt")> _
    Public Property img_Status_InternalConnected() As Image
        Get
            Return _img_Status_InternalConnected
        End Get
        Set(ByVal value As Image)
            _img_Status_InternalConnected = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Verbinde (Internal)' darstellt")> _
    Public Property img_Status_InternalConnecting() As Image
        Get
            Return _img_Status_InternalConnecting
        End Get
        Set(ByVal value As Image)
            _img_Status_InternalConnecting = value
        End Set
    End Property
    <Category("CallCenter"), Description("Bitte wählen Sie ein Icon (23px x 12px) aus, welches den Status 'Getrennt (Internal)' darstellt")> _
    Public Property img_Status_InternalDisconnected() As Image
        Get
            Return _img_Status_InternalDisconnected
        End Get
        Set(ByVal value As Image)
            ' This is the last of the 25 call-state image setters. Like the others, it stores the
            ' given image or Nothing without checking its 23x12 size.
            _img_Status_InternalDisconnected = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The state icons above and all colours below share the CallCenter category, so the grid shows
    ''' them as one group. With the grid's default sorting they appear in name order within that
    ''' group, not in file order.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Bereit) aus.")> _
    Public Property StatusColor_CallAgentReady() As System.Drawing.Color
        Get
            ' Color is a structure, so both getter and setter copy the value. Unlike the image
            ' properties, no instance is shared between this sheet and the caller.
            Return _StatusColor_CallAgentReady
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Any Color is stored as given, whether named, Color.Empty or partly transparent. For
            ' example, Color.FromArgb(128, 0, 128, 0) is kept with its alpha of 128, not made
            ' opaque.
            _StatusColor_CallAgentReady = value
        End Set
    End Property

    ''' <summary>
    ''' The Ready and NotReady colours are independent values. Nothing here makes one the inverse or
    ''' a shade of the other.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Nicht Bereit) aus.")> _
    Public Property StatusColor_CallAgentNotReady() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentNotReady
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentNotReady = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Pause) aus.")> _
    Public Property StatusColor_CallAgentPause() As System.Drawing.Color
        Get
            ' Returns Color.Empty until a pause colour is assigned. A caller can test this with
            ' IsEmpty to tell an unset entry apart from a chosen colour.
            Return _StatusColor_CallAgentPause
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentPause = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says ShortPause while the Description names the category BSU. The grid
    ''' shows both, the name as the entry and the Description in the help pane.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: BSU) aus.")> _
    Public Property StatusColor_CallAgentShortPause() As System.Drawing.Color
        Get
            ' Returns the ShortPause colour only. It is not taken from StatusColor_CallAgentPause
            ' when left unset.
            Return _StatusColor_CallAgentShortPause
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentShortPause = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Nachbearbeitung) aus.")> _
    Public Property StatusColor_CallAgentReworking() As System.Drawing.Color
        Get
            ' Returns the colour for reworking after a call, or Color.Empty if none was chosen.
            Return _StatusColor_CallAgentReworking
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentReworking = value
        End Set
    End Property

    ''' <summary>
    ''' The four call-direction agent colours (Inbound, Outbound, InternalInbound, InternalOutbound)
    ''' are separate from the call-state icons above. Setting a colour here changes no img_Status_
    ''' entry.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Inbound) aus.")> _
    Public Property StatusColor_CallAgentInbound() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentInbound
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentInbound = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Outbound) aus.")> _
    Public Property StatusColor_CallAgentOutbound() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentOutbound
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentOutbound = value
        End Set
    End Property

    ''' <summary>
    ''' InternalInbound and InternalOutbound keep internal calls apart from external ones in the
    ''' agent colours, just as the icon sets keep Internal apart from Inbound and Outbound.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: InternalInbound) aus.")> _
    Public Property StatusColor_CallAgentInternalInbound() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentInternalInbound
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentInternalInbound = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: InternalOutbound) aus.")> _
    Public Property StatusColor_CallAgentInternalOutbound() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentInternalOutbound
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentInternalOutbound = value
        End Set
    End Property

    ''' <summary>
    ''' PauseByACD is a separate colour from StatusColor_CallAgentPause, so both must be set if the
    ''' two pause kinds should look alike.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Pause von ACD) aus.")> _
    Public Property StatusColor_CallAgentPauseByACD() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentPauseByACD
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Stores the ACD pause colour without relating it to the other pause colours. Equal
            ' values come only from equal assignments.
            _StatusColor_CallAgentPauseByACD = value
        End Set
    End Property

    ''' <summary>
    ''' MeetingIntern and MeetingExtern are described only as 'Intern' and 'Extern'. The property
    ''' names add the Meeting part that the help text leaves out.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Intern) aus.")> _
    Public Property StatusColor_CallAgentMeetingIntern() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentMeetingIntern
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentMeetingIntern = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Extern) aus.")> _
    Public Property StatusColor_CallAgentMeetingExtern() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentMeetingExtern
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentMeetingExtern = value
        End Set
    End Property

    ''' <summary>
    ''' The out-of-office colour is stored like every other agent colour. Its Description spells the
    ''' category 'Ausser Haus'.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Ausser Haus) aus.")> _
    Public Property StatusColor_CallAgentOutOfOffice() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentOutOfOffice
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentOutOfOffice = value
        End Set
    End Property

    ''' <summary>
    ''' StatusColor_CallAgentRingback is an agent colour and has no link to the four Ringback
    ''' call-state images. Changing it leaves those images as they are.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die Status-Farbe für CallCenter-Agent (Kategorie: Rückfrage) aus.")> _
    Public Property StatusColor_CallAgentRingback() As System.Drawing.Color
        Get
            Return _StatusColor_CallAgentRingback
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StatusColor_CallAgentRingback = value
        End Set
    End Property

    ' STATE
    <Category("CallCenter"), Description("Hiermit wählen Sie die CallCenter - Status-Farbe für Unbekannt aus.")> _
    Public Property StateColor_StateUnknown() As System.Drawing.Color
        Get
            ' The StateColor_ entries share the CallCenter category with the StatusColor_ agent
            ' colours. In name order "StateColor_" sorts before "StatusColor_", so these four come
            ' ahead of the agent colours in the grid.
            Return _StateColor_StateUnknown
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Stores the unknown-state colour as given. Until set, the field keeps Color.Empty, so
            ' an unset unknown state and an explicitly empty colour look the same to callers.
            _StateColor_StateUnknown = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die CallCenter - Status-Farbe für Verfügbar aus.")> _
    Public Property StateColor_StateAvailable() As System.Drawing.Color
        Get
            ' Returns the available-state colour, or Color.Empty before assignment. It is not
            ' linked to StatusColor_CallAgentReady.
            Return _StateColor_StateAvailable
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StateColor_StateAvailable = value
        End Set
    End Property

    ''' <summary>
    ''' The Description gives reorganisation only as an example of a warning; the property stores
    ''' any colour and attaches no condition to it.
    ''' </summary>
    <Category("CallCenter"), Description("Hiermit wählen Sie die CallCenter - Status-Farbe für Warnung (z.B. Reorganisierung) aus.")> _
    Public Property StateColor_StateWarning() As System.Drawing.Color
        Get
            Return _StateColor_StateWarning
        End Get
        Set(ByVal value As System.Drawing.Color)
            ' Any colour is accepted for the warning state, and the assignment checks nothing
            ' about the reorganisation example named in the Description.
            _StateColor_StateWarning = value
        End Set
    End Property

    <Category("CallCenter"), Description("Hiermit wählen Sie die CallCenter - Status-Farbe für Nicht verfügbar aus.")> _
    Public Property StateColor_StateUnavailable() As System.Drawing.Color
        Get
            ' Returns the unavailable-state colour, the last of the four StateColor entries. Every
            ' one of them behaves the same way when unset.
            Return _StateColor_StateUnavailable
        End Get
        Set(ByVal value As System.Drawing.Color)
            _StateColor_StateUnavailable = value
        End Set
    End Property


#Region "FileBrowser"
    ''' <summary>
    ''' This is a separate property from img_Status_Unknown. It belongs to the FileBrowser category
    ''' and, per its Description, stands for a drive of unknown type, not a call state.
    ''' </summary>
    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein unbekanntes Laufwerk darstellt")>
    Public Property img_Unknown() As Image
        Get
            ' Returns Nothing until a FileBrowser unknown-drive icon is assigned, whether or not
            ' img_Status_Unknown is set.
            Return _img_Unknown
        End Get
        Set(ByVal value As Image)
            _img_Unknown = value
        End Set
    End Property

    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein Verzeichnis darstellt")> _
    Public Property img_Folder() As Image
        Get
            ' The folder icon is stored apart from img_File, so folders and files can have
            ' different images.
            Return _img_Folder
        End Get
        Set(ByVal value As Image)
            _img_Folder = value
        End Set
    End Property

    ''' <summary>
    ''' img_Disk, img_Drive, img_DriveNetwork, img_DriveCd and img_Ram are independent entries.
    ''' Leaving one empty does not fall back to another within this class.
    ''' </summary>
    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches eine Diskette darstellt")> _
    Public Property img_Disk() As Image
        Get
            Return _img_Disk
        End Get
        Set(ByVal value As Image)
            _img_Disk = value
        End Set
    End Property


    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein Laufwerk darstellt")> _
    Public Property img_Drive() As Image
        Get
            ' img_Drive is one of several drive-type entries. It is not used as a default for
            ' img_DriveNetwork or img_DriveCd within this class.
            Return _img_Drive
        End Get
        Set(ByVal value As Image)
            _img_Drive = value
        End Set
    End Property

    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein Netzlaufwerk darstellt")> _
    Public Property img_DriveNetwork() As Image
        Get
            Return _img_DriveNetwork
        End Get
        Set(ByVal value As Image)
            _img_DriveNetwork = value
        End Set
    End Property
    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein CD-Laufwerk darstellt")> _
    Public Property img_DriveCd() As Image
        Get
            ' Returns the CD drive icon alone, or Nothing when unset. Drive images are chosen
            ' entry by entry.
            Return _img_DriveCd
        End Get
        Set(ByVal value As Image)
            _img_DriveCd = value
        End Set
    End Property

    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein RAM-Speicher darstellt")> _
    Public Property img_Ram() As Image
        Get
            ' Returns the image described as RAM storage. It shares the FileBrowser category and
            ' the 16x16 guidance with the drive entries.
            Return _img_Ram
        End Get
        Set(ByVal value As Image)
            _img_Ram = value
        End Set
    End Property
    ''' <summary>
    ''' Although named Accept, this entry is grouped under FileBrowser and is described as the icon
    ''' for the selected state there.
    ''' </summary>
    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein den Status 'Ausgewählt' darstellt")> _
    Public Property img_Accept() As Image
        Get
            ' Returns the selected-state icon, or Nothing. The FileBrowser category, not the
            ' Accept name, decides where the grid lists this entry.
            Return _img_Accept
        End Get
        Set(ByVal value As Image)
            _img_Accept = value
        End Set
    End Property

    ''' <summary>
    ''' img_File is the only FileBrowser entry described as a file. The others are for folders,
    ''' drives, memory, the selected state or an unknown drive.
    ''' </summary>
    <Category("FileBrowser"), Description("Bitte wählen Sie ein Icon (16px x 16px) aus welches ein File darstellt")> _
    Public Property img_File() As Image
        Get
            Return _img_File
        End Get
        Set(ByVal value As Image)
            ' This last setter stores the image as given, like every other one in the class: no
            ' size check, no copy and no disposal of the image it replaces.
            _img_File = value
        End Set
    End Property
#End Region

#End Region
End Class
