' Declares, in one part of the partial LanguageOptions class, the localizable captions for
' material-group menu entries and tab pages, message-box buttons, the messaging screens and main
' menu, and an object button and headline label. Every member is an Overridable property with
' Category and Description attributes, so a property grid can group the entries and show the
' German help text beside each one. Three storage styles are used: auto-implemented properties,
' TextType properties whose setters ignore Nothing, and String properties that pass straight
' through to a matching _Private field. No property here has an Implements clause, so this
' declaration binds none of them to a member of iLanguage_KanBan. Option Strict On rules out
' implicit narrowing conversions and late binding in all of the code below.
Option Explicit On
Option Infer On
Option Strict On

Imports Ixvedor.IwLib
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Properties Menu"

    ''' <summary>
    ''' Auto-implemented Menu property with no setter logic, so Nothing can be assigned and is
    ''' stored as is, unlike the guarded TextType properties further down.
    ''' DesignerSerializationVisibility.Content tells the Windows Forms designer serializer to write
    ''' out the members of the Menu object itself rather than code that assigns a new instance to
    ''' the property.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Kopiere die gesamte Struktur zu Shop...' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MaterialGroup_Structure_CopyAll As Menu


    ''' <summary>
    ''' Same storage and serialization as the CopyAll entry above. The caption here is for moving
    ''' the selected group together with its subgroups, while the next property covers copying it,
    ''' so the two descriptions differ only in the verb.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Transferiere die ausgewählte " &
                 "Warengruppe mit Untergruppen zu Shop...' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MaterialGroup_Structure_Transfer As Menu


    ''' <summary>
    ''' Third and last of the Menu-typed entries under the "Menu" category in this region. The three
    ''' are independent auto-properties, so setting one never touches the others.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Kopiere die ausgewählte " &
                 "Warengruppe mit Untergruppen  zu Shop...' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MaterialGroup_Structure_Copy As Menu


    ''' <summary>
    ''' Plain auto-implemented String. It is filed under the "MaterialGroup" category, not "Menu",
    ''' so a property grid lists it and the five Shop tab captions under a different heading from
    ''' the three structure menu entries above, even though their descriptions name the main menu.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Normal' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Normal As String


    ''' <summary>
    ''' First of five parallel tab captions, Shop1 to Shop5. There is no indexed or collection
    ''' access, so code that picks a caption by shop number must map the number to one of these five
    ''' properties itself, and a sixth shop would need a sixth property in the same pattern.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Shop 1' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Shop1 As String


    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Shop 2' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Shop2 As String


    ''' <summary>
    ''' Same shape as Shop1 and Shop2: a String auto-property with Content serialization visibility
    ''' and no validation, so empty strings and Nothing are stored unchanged.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Shop 3' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Shop3 As String


    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Shop 4' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Shop4 As String


    ''' <summary>
    ''' Last of the five shop tab captions; nothing here enforces that all five are filled, so any
    ''' of them may still be Nothing or empty when read.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Warengruppe - Struktur - Shop 5' an.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tabpg_MaterialGroup_Structure_Shop5 As String



#End Region


#Region "Properties MessageBox"


    ''' <summary>
    ''' OK button caption held as a TextType in a backing field. Because the property is
    ''' Overridable, a derived class can replace this getter and setter, and with them the null
    ''' guard below, so a subclass that overrides it must repeat the guard to keep the same
    ''' behaviour.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ok' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_OK As TextType
        Get
            ' Returns whatever the backing field holds. No default is substituted here, so if the
            ' field was never given a value the caller gets Nothing.
            Return _btn_MessageBox_OK
        End Get
        Set(value As TextType)
            ' Assigning Nothing leaves the property silently unchanged: no exception is raised and
            ' the old caption is not cleared. For example, setting the property to caption A and
            ' then to Nothing still returns A. A designer or deserializer that writes Nothing
            ' therefore keeps the previous value.
            If value Is Nothing Then Exit Property
            ' Only reached with a non-Nothing value, so once the field holds an object, no
            ' assignment through this property can set it back to Nothing.
            _btn_MessageBox_OK = value
        End Set
    End Property

    ''' <summary>
    ''' Yes button caption, same guarded pattern as OK. The getter and setter must name the same
    ''' field, here _btn_MessageBox_Yes; copying this block for a new button without renaming both
    ''' would make two properties share one caption.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ja' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Yes As TextType
        Get
            Return _btn_MessageBox_Yes
        End Get
        Set(value As TextType)
            ' Same rule as for OK: a Nothing assignment exits early and keeps the earlier caption.
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Yes = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the Yes-to-all button, kept in its own field separate from plain Yes, so
    ''' changing one never changes the other.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ja (Alle)' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_YesAll As TextType
        Get
            Return _btn_MessageBox_YesAll
        End Get
        Set(value As TextType)
            ' The null guard makes clearing impossible here too; to blank the caption, assign a
            ' TextType object whose text is empty rather than Nothing.
            If value Is Nothing Then Exit Property
            _btn_MessageBox_YesAll = value
        End Set
    End Property


    ''' <summary>
    ''' No button caption, guarded exactly like the Yes pair above.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nein' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_No As TextType
        Get
            Return _btn_MessageBox_No
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_No = value
        End Set
    End Property


    ''' <summary>
    ''' No-to-all caption; it has its own backing field independent of _btn_MessageBox_No.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nein (Alle)' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_NoAll As TextType
        Get
            Return _btn_MessageBox_NoAll
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_NoAll = value
        End Set
    End Property


    ''' <summary>
    ''' Cancel button caption. It shares the "MessageBox" category with the other dialog buttons, so
    ''' a property grid lists them together.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Cancel As TextType
        Get
            Return _btn_MessageBox_Cancel
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Cancel = value
        End Set
    End Property


    ''' <summary>
    ''' Retry button caption, stored and guarded like the other message-box buttons.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiederholen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Retry As TextType
        Get
            Return _btn_MessageBox_Retry
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Retry = value
        End Set
    End Property


    ''' <summary>
    ''' Ignore button caption; a Nothing assignment is dropped at the setter as for every TextType
    ''' property in this file.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ignorieren' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Ignore As TextType
        Get
            Return _btn_MessageBox_Ignore
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Ignore = value
        End Set
    End Property


    ''' <summary>
    ''' Edit button caption. This one and Delete below extend the message-box set beyond the OK,
    ''' Yes, No, Cancel, Retry and Ignore buttons, with the same guarded storage.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeiten' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Edit As TextType
        Get
            Return _btn_MessageBox_Edit
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Edit = value
        End Set
    End Property


    ''' <summary>
    ''' Delete button caption under the "MessageBox" category; it is separate from
    ''' btn_Messaging_Delete further down, which has its own field and category.
    ''' </summary>
    <Category("MessageBox")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Entfernen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MessageBox_Delete As TextType
        Get
            Return _btn_MessageBox_Delete
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_MessageBox_Delete = value
        End Set
    End Property


    ''' <summary>
    ''' Each messaging button has a category of its own (Messaging_Answer, Messaging_End,
    ''' Messaging_Show, Messaging_Send, Messaging_New, Messaging_Delete), so a property grid shows
    ''' six one-item groups instead of one "Messaging" group. All six use the same null-guarded
    ''' TextType pattern.
    ''' </summary>
    <Category("Messaging_Answer")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Antworten' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_Answer As TextType
        Get
            Return _btn_Messaging_Answer
        End Get
        Set(value As TextType)
            ' As with the message-box buttons, Nothing is ignored, so the Answer caption can be
            ' replaced but not removed.
            If value Is Nothing Then Exit Property
            _btn_Messaging_Answer = value
        End Set
    End Property


    ''' <summary>
    ''' Close caption for the messaging window, stored in _btn_Messaging_End and guarded against
    ''' Nothing.
    ''' </summary>
    <Category("Messaging_End")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Schließen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_End As TextType
        Get
            Return _btn_Messaging_End
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Messaging_End = value
        End Set
    End Property


    ''' <summary>
    ''' Show caption for messaging; its getter returns the backing field unchanged.
    ''' </summary>
    <Category("Messaging_Show")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Anzeigen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_Show As TextType
        Get
            Return _btn_Messaging_Show
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Messaging_Show = value
        End Set
    End Property


    ''' <summary>
    ''' Send caption for messaging, same guarded storage.
    ''' </summary>
    <Category("Messaging_Send")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Senden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_Send As TextType
        Get
            Return _btn_Messaging_Send
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Messaging_Send = value
        End Set
    End Property


    ''' <summary>
    ''' New caption for messaging. It is independent of MenuMainMessagingNew_1Normal below, which is
    ''' a String menu caption with no null guard.
    ''' </summary>
    <Category("Messaging_New")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Neu' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_New As TextType
        Get
            Return _btn_Messaging_New
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Messaging_New = value
        End Set
    End Property


    ''' <summary>
    ''' Delete caption for messaging, kept apart from btn_MessageBox_Delete even though both
    ''' describe deleting.
    ''' </summary>
    <Category("Messaging_Delete")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Löschen' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Messaging_Delete As TextType
        Get
            Return _btn_Messaging_Delete
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Messaging_Delete = value
        End Set
    End Property


    ''' <summary>
    ''' From here on, the messaging texts are plain String properties over _Private fields. They
    ''' have no DesignerSerializationVisibility attribute, so the designer's default visibility
    ''' applies, and no guard, so Nothing and empty strings are stored exactly as given.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue Nachricht empfangen' an.")>
    Public Overridable Property LabelHeadline_MessagingAlert_1Normal As String
        Get
            ' Returns the stored string as is; a caller that concatenates or measures it should
            ' allow for Nothing, because the setter below does not prevent it.
            Return LabelHeadline_MessagingAlert_1Normal_Private
        End Get
        Set(value As String)
            ' Unlike the TextType setters, this assignment is unconditional, so setting Nothing
            ' really clears the headline.
            LabelHeadline_MessagingAlert_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Tooltip partner of the headline above. The _1 and _3 suffixes pair a visible caption with
    ''' its tooltip, and each half has its own field, so filling one does not fill the other.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Neue Nachricht empfangen' an.")>
    Public Overridable Property LabelHeadline_MessagingAlert_3ToolTipNormal As String
        Get
            Return LabelHeadline_MessagingAlert_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingAlert_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Headline for the read-message screen, with the same unguarded pass-through storage as the
    ''' alert headline.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Nachricht lesen' an.")>
    Public Overridable Property LabelHeadline_MessagingRead_1Normal As String
        Get
            Return LabelHeadline_MessagingRead_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingRead_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Nachricht lesen' an.")>
    Public Overridable Property LabelHeadline_MessagingRead_3ToolTipNormal As String
        Get
            Return LabelHeadline_MessagingRead_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingRead_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Headline for the new-message screen; its getter and setter touch only
    ''' LabelHeadline_MessagingNew_1Normal_Private.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue Nachricht' an.")>
    Public Overridable Property LabelHeadline_MessagingNew_1Normal As String
        Get
            Return LabelHeadline_MessagingNew_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingNew_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Neue Nachricht' an.")>
    Public Overridable Property LabelHeadline_MessagingNew_3ToolTipNormal As String
        Get
            Return LabelHeadline_MessagingNew_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingNew_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Headline for the mailbox screen, paired with the tooltip property that follows.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Nachrichten verwalten' an.")>
    Public Overridable Property LabelHeadline_MessagingMailbox_1Normal As String
        Get
            Return LabelHeadline_MessagingMailbox_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingMailbox_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Nachrichten verwalten' an.")>
    Public Overridable Property LabelHeadline_MessagingMailbox_3ToolTipNormal As String
        Get
            Return LabelHeadline_MessagingMailbox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MessagingMailbox_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Label text shown with the automatic close countdown. The property only stores the text;
    ''' nothing here formats or appends the remaining time.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fenster schließen in:' an.")>
    Public Overridable Property Label_MessagingAlertCloseTimer_1Normal As String
        Get
            Return Label_MessagingAlertCloseTimer_1Normal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertCloseTimer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description is a short sentence instead of the "Hier geben Sie ..." form used elsewhere,
    ''' so the help text in a property grid reads differently for this entry; the storage is the
    ''' same pass-through.
    ''' </summary>
    <Category("Messaging")>
    <Description("Fenster wird automatisch geschlossen in.")>
    Public Overridable Property Label_MessagingAlertCloseTimer_3ToolTipNormal As String
        Get
            Return Label_MessagingAlertCloseTimer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertCloseTimer_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Alert line for a single received message. The multiple-message variant below is stored
    ''' separately, so a caller has to pick between the two itself.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Neue Nachricht empfangen von ' an.")>
    Public Overridable Property Label_MessagingAlertMessageInfo_1Normal As String
        Get
            Return Label_MessagingAlertMessageInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertMessageInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the single-message info label, kept in its own _Private field.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Nachrichtendetails' bei einer Nachricht an.")>
    Public Overridable Property Label_MessagingAlertMessageInfo_3ToolTipNormal As String
        Get
            Return Label_MessagingAlertMessageInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertMessageInfo_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Text for the case of several new messages at once, independent of the single-message text
    ''' above.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Neue Narichten' an.")>
    Public Overridable Property Label_MessagingAlertMessageInfoMultiple_1Normal As String
        Get
            Return Label_MessagingAlertMessageInfoMultiple_1Normal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertMessageInfoMultiple_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Nachrichtendetails' bei mehreren Nachricht an.")>
    Public Overridable Property Label_MessagingAlertMessageInfoMultiple_3ToolTipNormal As String
        Get
            Return Label_MessagingAlertMessageInfoMultiple_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_MessagingAlertMessageInfoMultiple_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the message field of the new-message form. The next two pairs reuse description
    ''' texts from the alert labels, so go by the property name rather than the help text when
    ''' deciding which label a value ends up on.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Neue Narichten' an.")>
    Public Overridable Property Label_MessagingNewMessageCaptionMessage_1Normal As String
        Get
            Return Label_MessagingNewMessageCaptionMessage_1Normal_Private
        End Get
        Set(value As String)
            Label_MessagingNewMessageCaptionMessage_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Nachrichtendetails' bei mehreren Nachricht an.")>
    Public Overridable Property Label_MessagingNewMessageCaptionMessage_3ToolTipNormal As String
        Get
            Return Label_MessagingNewMessageCaptionMessage_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_MessagingNewMessageCaptionMessage_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the recipient field of the new-message form, stored like the other label
    ''' captions with no validation.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Neue Narichten' an.")>
    Public Overridable Property Label_MessagingNewMessageCaptionRecipient_1Normal As String
        Get
            Return Label_MessagingNewMessageCaptionRecipient_1Normal_Private
        End Get
        Set(value As String)
            Label_MessagingNewMessageCaptionRecipient_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Nachrichtendetails' bei mehreren Nachricht an.")>
    Public Overridable Property Label_MessagingNewMessageCaptionRecipient_3ToolTipNormal As String
        Get
            Return Label_MessagingNewMessageCaptionRecipient_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_MessagingNewMessageCaptionRecipient_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Column heading text for the list view; each of the four headings here (icon, user name,
    ''' date, text) is a separate property with no index, so column order is decided wherever the
    ''' list view is built.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Foto' an.")>
    Public Overridable Property ListViewHeadline_MessagingIcon_1Normal As String
        Get
            Return ListViewHeadline_MessagingIcon_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MessagingIcon_1Normal_Private = value
        End Set
    End Property


    <Category("Messaging")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Benutzername' an.")>
    Public Overridable Property ListViewHeadline_MessagingUsername_1Normal As String
        Get
            Return ListViewHeadline_MessagingUsername_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MessagingUsername_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Date column heading; only the heading text is stored here, with no date format attached.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Datum' an.")>
    Public Overridable Property ListViewHeadline_MessagingDate_1Normal As String
        Get
            Return ListViewHeadline_MessagingDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MessagingDate_1Normal_Private = value
        End Set
    End Property


    <Category("Messaging")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Nachricht' an.")>
    Public Overridable Property ListViewHeadline_MessagingText_1Normal As String
        Get
            Return ListViewHeadline_MessagingText_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MessagingText_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Check box caption for sending to everyone, paired with its tooltip below; both accept
    ''' Nothing.
    ''' </summary>
    <Category("Messaging")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'An Alle senden' an.")>
    Public Overridable Property CheckBox_MessagingSendToAll_1Normal As String
        Get
            Return CheckBox_MessagingSendToAll_1Normal_Private
        End Get
        Set(value As String)
            CheckBox_MessagingSendToAll_1Normal_Private = value
        End Set
    End Property

    <Category("Messaging")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'An Alle senden' an.")>
    Public Overridable Property CheckBox_MessagingSendToAll_3ToolTipNormal As String
        Get
            Return CheckBox_MessagingSendToAll_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBox_MessagingSendToAll_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Start of the main messaging menu entries, each a triple of _1Normal, _2Titel and
    ''' _3ToolTipNormal. The _1 and _2 members share the same Description, so a property grid's help
    ''' pane cannot tell them apart; only the property name does.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten' an.")>
    Public Overridable Property MenuMainMessaging_1Normal As String
        Get
            Return MenuMainMessaging_1Normal_Private
        End Get
        Set(value As String)
            MenuMainMessaging_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Separate field from _1Normal, so setting one leaves the other unchanged even though both
    ''' describe the same menu entry.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten' an.")>
    Public Overridable Property MenuMainMessaging_2Titel As String
        Get
            Return MenuMainMessaging_2Titel_Private
        End Get
        Set(value As String)
            MenuMainMessaging_2Titel_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten' an.")>
    Public Overridable Property MenuMainMessaging_3ToolTipNormal As String
        Get
            Return MenuMainMessaging_3ToolTipNormal_Private
        End Get
        Set(value As String)
            MenuMainMessaging_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' New-message menu entry triple, same three-field pattern as the parent messaging menu.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Neu' an.")>
    Public Overridable Property MenuMainMessagingNew_1Normal As String
        Get
            Return MenuMainMessagingNew_1Normal_Private
        End Get
        Set(value As String)
            MenuMainMessagingNew_1Normal_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Neu' an.")>
    Public Overridable Property MenuMainMessagingNew_2Titel As String
        Get
            Return MenuMainMessagingNew_2Titel_Private
        End Get
        Set(value As String)
            MenuMainMessagingNew_2Titel_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Neu' an.")>
    Public Overridable Property MenuMainMessagingNew_3ToolTipNormal As String
        Get
            Return MenuMainMessagingNew_3ToolTipNormal_Private
        End Get
        Set(value As String)
            MenuMainMessagingNew_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Inbox menu entry triple; all three strings are independent and unguarded.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Eingang' an.")>
    Public Overridable Property MenuMainMessagingInbox_1Normal As String
        Get
            Return MenuMainMessagingInbox_1Normal_Private
        End Get
        Set(value As String)
            MenuMainMessagingInbox_1Normal_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Eingang' an.")>
    Public Overridable Property MenuMainMessagingInbox_2Titel As String
        Get
            Return MenuMainMessagingInbox_2Titel_Private
        End Get
        Set(value As String)
            MenuMainMessagingInbox_2Titel_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Eingang' an.")>
    Public Overridable Property MenuMainMessagingInbox_3ToolTipNormal As String
        Get
            Return MenuMainMessagingInbox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            MenuMainMessagingInbox_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Outbox menu entry triple, last of the messaging menu groups in this region.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Ausgang' an.")>
    Public Overridable Property MenuMainMessagingOutbox_1Normal As String
        Get
            Return MenuMainMessagingOutbox_1Normal_Private
        End Get
        Set(value As String)
            MenuMainMessagingOutbox_1Normal_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Ausgang' an.")>
    Public Overridable Property MenuMainMessagingOutbox_2Titel As String
        Get
            Return MenuMainMessagingOutbox_2Titel_Private
        End Get
        Set(value As String)
            MenuMainMessagingOutbox_2Titel_Private = value
        End Set
    End Property

    <Category("Menu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das " &
                 "Haupt-Menü 'Nachrichten - Ausgang' an.")>
    Public Overridable Property MenuMainMessagingOutbox_3ToolTipNormal As String
        Get
            Return MenuMainMessagingOutbox_3ToolTipNormal_Private
        End Get
        Set(value As String)
            MenuMainMessagingOutbox_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region


#Region "Properties Messaging"


#End Region


#Region "Properties Object"

    ''' <summary>
    ''' Object button caption, using the same null-guarded TextType pattern as the message-box
    ''' buttons: assigning Nothing keeps the previous value.
    ''' </summary>
    <Category("Object")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Objekt' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Object As TextType
        Get
            Return _btn_Object
        End Get
        Set(value As TextType)
            If value Is Nothing Then Exit Property
            _btn_Object = value
        End Set
    End Property


    ''' <summary>
    ''' Auto-implemented property of type Text, not TextType, and without a setter guard, so unlike
    ''' btn_Object just above it can be set to Nothing. Its Content visibility makes the designer
    ''' serialize the members of the Text object rather than a new instance.
    ''' </summary>
    <Category("Object")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Objekt - Überschrift' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Object_Headline As Text

#End Region


End Class
