Partial Public Class LanguageOptions_English
    Inherits JalraTor.Language.LanguageOptions

#Region "1"


    ''' <summary>
    ''' The "Login" category groups this entry in a property grid, and the string must match exactly
    ''' or a separate group appears. The German Description is only the hint shown in the grid's
    ''' help pane. Users see the stored value, never this hint. In the default categorized view the
    ''' grid sorts entries by name, so their order in this file does not set the display order.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Trigger erzeugen' an.")>
    Public Overrides Property [des_Login_SingleUserState_CreateTriggers]() As String
        Get
            ' The getter returns the field unchanged and substitutes no fallback text. A caption
            ' never assigned comes back as whatever the field holds, which may be Nothing.
            Return Me._des_Login_SingleUserState_CreateTriggers
        End Get
        Set(value As String)
            ' The setter stores any string as given, including Nothing or an empty string. It does
            ' no trimming, length check or change notification. Anything showing the old text is
            ' not told about the new one.
            Me._des_Login_SingleUserState_CreateTriggers = value
        End Set
    End Property

    ''' <summary>
    ''' Overrides requires a matching overridable member in LanguageOptions with the same name and
    ''' type. Renaming or retyping only here will not compile. The square brackets just escape the
    ''' identifier, so reflection and the grid see the name without them.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Indizierungen erzeugen' an.")>
    Public Overrides Property [des_Login_SingleUserState_CreateIndices]() As String
        Get
            ' Callers holding a LanguageOptions reference reach this getter through virtual
            ' dispatch. They read this class's field for the CreateIndices caption, not any
            ' base-class implementation.
            Return Me._des_Login_SingleUserState_CreateIndices
        End Get
        Set(value As String)
            ' .NET strings are immutable, so a caller that read the previous caption keeps that
            ' old string. Only reads made after this assignment return the new one.
            Me._des_Login_SingleUserState_CreateIndices = value
        End Set
    End Property

    ''' <summary>
    ''' This is one of seven SingleUserState captions in this region, from CreateTriggers to
    ''' CreateRequiredFiles, whose hints all use the word Zustandbezeichnung. Each has its own
    ''' field, and none of them reads another.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbankstruktur prüfen' an.")>
    Public Overrides Property [des_Login_SingleUserState_CheckDatabase]() As String
        Get
            ' No flag records whether a value was ever assigned, so a caption never set and one
            ' set to Nothing read back alike.
            Return Me._des_Login_SingleUserState_CheckDatabase
        End Get
        Set(value As String)
            ' Writing the same string twice leaves the same state as writing it once, because the
            ' field holds only the last value assigned.
            Me._des_Login_SingleUserState_CheckDatabase = value
        End Set
    End Property

    ''' <summary>
    ''' Its hint, 'Abgleich abgeschlossen', names a finished state, while the hints of the other
    ''' SingleUserState captions name a step being carried out. The property itself stores whatever
    ''' text is assigned.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Abgleich abgeschlossen' an.")>
    Public Overrides Property [des_Login_SingleUserState_StructSyncDone]() As String
        Get
            ' The value read here is the string most recently assigned, from the grid or from
            ' code. The class keeps no history of earlier captions.
            Return Me._des_Login_SingleUserState_StructSyncDone
        End Get
        Set(value As String)
            ' Assigning this caption touches only its own field, so the other SingleUserState
            ' captions keep their values.
            Me._des_Login_SingleUserState_StructSyncDone = value
        End Set
    End Property

    ''' <summary>
    ''' Like every des_ caption in the first region, this value is a plain String. The captions in
    ''' the second region are Text or TextType values, so here the grid's default string editor
    ''' handles the entry.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Snapshotmodell aktualisieren' an.")>
    Public Overrides Property [des_Login_SingleUserState_SetSnapshotmodel]() As String
        Get
            ' Reading has no side effects, so a property grid may call this getter on every
            ' repaint without changing any state.
            Return Me._des_Login_SingleUserState_SetSnapshotmodel
        End Get
        Set(value As String)
            ' When the property grid commits an edit, it calls this setter through the property's
            ' descriptor. Grid edits and code assignments therefore end in the same single field
            ' write.
            Me._des_Login_SingleUserState_SetSnapshotmodel = value
        End Set
    End Property

    ''' <summary>
    ''' The hint pairs the name SetRestoreMode with 'Wiederherstellungsmodell setzen'. The caption
    ''' stored here is only the text for that step, and setting it changes no other member.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Wiederherstellungsmodell setzen' an.")>
    Public Overrides Property [des_Login_SingleUserState_SetRestoreMode]() As String
        Get
            Return Me._des_Login_SingleUserState_SetRestoreMode
        End Get
        Set(value As String)
            Me._des_Login_SingleUserState_SetRestoreMode = value
        End Set
    End Property

    ''' <summary>
    ''' Without a DesignerSerializationVisibility attribute, designer serialization treats this
    ''' String with the default Visible mode. It writes the value itself and restores it by
    ''' assigning through the setter, unlike the Content mode used in the second region.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Zustandbezeichnung 'Login - Benötigte Dateien anlegen' an.")>
    Public Overrides Property [des_Login_SingleUserState_CreateRequiredFiles]() As String
        Get
            Return Me._des_Login_SingleUserState_CreateRequiredFiles
        End Get
        Set(value As String)
            Me._des_Login_SingleUserState_CreateRequiredFiles = value
        End Set
    End Property

    ''' <summary>
    ''' The Reconnect captions start here. This wait message and the two further down, under
    ''' SingleUser and State, are three separate fields, so filling one leaves the other two as they
    ''' were.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Bitte haben Sie einen Augenblick Geduld, während eine Verbindung mit dem Server hergestellt wird.' an.")>
    Public Overrides Property [des_Login_Reconnect_PleaseWait]() As String
        Get
            Return Me._des_Login_Reconnect_PleaseWait
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_PleaseWait = value
        End Set
    End Property

    ''' <summary>
    ''' Reconnect_StartConnect and SingleUser_StartConnect share the end of their names but carry
    ''' different hints, 'Starte Verbindunsaufbau' and 'Bereite Programmstart vor'. Each stores its
    ''' text in its own field.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Starte Verbindunsaufbau' an.")>
    Public Overrides Property [des_Login_Reconnect_StartConnect]() As String
        Get
            Return Me._des_Login_Reconnect_StartConnect
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_StartConnect = value
        End Set
    End Property

    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Verbinde mit Server' an.")>
    Public Overrides Property [des_Login_Reconnect_ConnectCanceled]() As String
        Get
            Return Me._des_Login_Reconnect_ConnectCanceled
        End Get
        Set(value As String)
            ' Nothing checks the text against the hint, so whatever string is assigned becomes the
            ' ConnectCanceled caption.
            Me._des_Login_Reconnect_ConnectCanceled = value
        End Set
    End Property

    ''' <summary>
    ''' This is the longest message in the Login group. Nothing here limits its length, so any
    ''' length a translator enters is kept as is.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Bitte haben Sie einen Augenblick Geduld, während die Software gestartet wird. Dieser Vorgang kann je nach System einige Zeit in Anspruch nehmen' an.")>
    Public Overrides Property [des_Login_SingleUser_PleaseWait]() As String
        Get
            ' The long wait message comes back exactly as stored. If the translator entered line
            ' breaks, they are returned unchanged as part of the string.
            Return Me._des_Login_SingleUser_PleaseWait
        End Get
        Set(value As String)
            Me._des_Login_SingleUser_PleaseWait = value
        End Set
    End Property

    ''' <summary>
    ''' This caption pairs with des_Login_SingleUser_PleaseWait under the SingleUser names. The two
    ''' are not linked, so changing one leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Bereite Programmstart vor' an.")>
    Public Overrides Property [des_Login_SingleUser_StartConnect]() As String
        Get
            Return Me._des_Login_SingleUser_StartConnect
        End Get
        Set(value As String)
            Me._des_Login_SingleUser_StartConnect = value
        End Set
    End Property

    ''' <summary>
    ''' This wait caption has the shortest hint of the three, 'Bitte warten'. It is stored apart
    ''' from the Reconnect and SingleUser wait messages, and nothing copies text between them.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Bitte warten' an.")>
    Public Overrides Property [des_Login_State_PleaseWait]() As String
        Get
            Return Me._des_Login_State_PleaseWait
        End Get
        Set(value As String)
            Me._des_Login_State_PleaseWait = value
        End Set
    End Property

    ''' <summary>
    ''' AutoDiscover, ManualInput and PreviousLogins are three neighbouring captions with the hints
    ''' 'Automatisch gefunden', 'Manuell eingegeben' and 'Vorherige Anmeldungen'. Each has its own
    ''' field.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Automatisch gefunden' an.")>
    Public Overrides Property [des_Login_AutoDiscover]() As String
        Get
            Return Me._des_Login_AutoDiscover
        End Get
        Set(value As String)
            Me._des_Login_AutoDiscover = value
        End Set
    End Property

    ''' <summary>
    ''' Setting ManualInput has no effect on AutoDiscover or PreviousLogins, because the class holds
    ''' no list or lookup that ties these captions together.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Manuell eingegeben' an.")>
    Public Overrides Property [des_Login_ManualInput]() As String
        Get
            Return Me._des_Login_ManualInput
        End Get
        Set(value As String)
            Me._des_Login_ManualInput = value
        End Set
    End Property

    ''' <summary>
    ''' The name is plural, but the value is a single String caption, not a collection of logins.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Vorherige Anmeldungen' an.")>
    Public Overrides Property [des_Login_PreviousLogins]() As String
        Get
            Return Me._des_Login_PreviousLogins
        End Get
        Set(value As String)
            Me._des_Login_PreviousLogins = value
        End Set
    End Property

    ''' <summary>
    ''' Among the Reconnect captions, this is the only one whose hint, 'Verbunden', reports success.
    ''' The error and server-state captions follow it in the file.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Verbunden' an.")>
    Public Overrides Property [des_Login_Reconnect_Successful]() As String
        Get
            Return Me._des_Login_Reconnect_Successful
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_Successful = value
        End Set
    End Property

    ''' <summary>
    ''' des_Login_Reconnect_Exception carries the same hint text as this property. In the grid's
    ''' help pane the two look identical, and only the property name tells them apart. Each still
    ''' stores its own field.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Fehler beim Verbindungsaufbau' an.")>
    Public Overrides Property [des_Login_Reconnect_KnownError]() As String
        Get
            ' The getter reads _des_Login_Reconnect_KnownError only. It does not fall back to the
            ' Exception or UnknownError caption when this one is empty or Nothing.
            Return Me._des_Login_Reconnect_KnownError
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_KnownError = value
        End Set
    End Property

    ''' <summary>
    ''' UnknownError's hint differs from KnownError's only by the word 'Unbekannter'. Apart from the
    ''' property name, that word is how the grid's help pane tells the two apart.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Unbekannter Fehler beim Verbindungsaufbau' an.")>
    Public Overrides Property [des_Login_Reconnect_UnknownError]() As String
        Get
            Return Me._des_Login_Reconnect_UnknownError
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_UnknownError = value
        End Set
    End Property

    ''' <summary>
    ''' The hint repeats the one on des_Login_Reconnect_KnownError, so whoever edits it must go by
    ''' the property name. Assigning one of the two never changes the other.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Fehler beim Verbindungsaufbau' an.")>
    Public Overrides Property [des_Login_Reconnect_Exception]() As String
        Get
            ' As with KnownError, the getter returns only its own field. An empty Exception
            ' caption reads back empty even when KnownError is filled.
            Return Me._des_Login_Reconnect_Exception
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_Exception = value
        End Set
    End Property

    ''' <summary>
    ''' The server-state captions begin here: BootMode, NotAvailable, Reboot, SafeMode, ShutDown and
    ''' UnknownState. This class stores each one, and nothing in it chooses which one to show.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Der Server wird gerade gestartet.' an.")>
    Public Overrides Property [des_Login_Reconnect_BootMode]() As String
        Get
            ' Like the other server-state getters, this one returns only its own field and never
            ' substitutes the UnknownState caption when BootMode is empty.
            Return Me._des_Login_Reconnect_BootMode
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_BootMode = value
        End Set
    End Property

    ''' <summary>
    ''' In this hint, "Login -" sits outside the quotes, unlike the other hints in the group. This
    ''' affects only the help text, not the stored value or the category.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Login - 'Der Server ist nicht aktiv oder es kann keine Netzwerkverbindung hergestellt werden.' an.")>
    Public Overrides Property [des_Login_Reconnect_NotAvailable]() As String
        Get
            Return Me._des_Login_Reconnect_NotAvailable
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_NotAvailable = value
        End Set
    End Property

    ''' <summary>
    ''' As on NotAvailable, 'Login -' in this hint sits outside the quotes. That affects only the
    ''' help text, not the stored caption.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für Login - 'Der Server wird neu gestartet.' an.")>
    Public Overrides Property [des_Login_Reconnect_Reboot]() As String
        Get
            Return Me._des_Login_Reconnect_Reboot
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_Reboot = value
        End Set
    End Property

    ''' <summary>
    ''' Its hint is a full sentence. Nothing here adds or strips a final full stop, so the caption
    ''' shows exactly the punctuation the translator enters.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Der Server befindet sich im abgesicherten Modus.' an.")>
    Public Overrides Property [des_Login_Reconnect_SafeMode]() As String
        Get
            Return Me._des_Login_Reconnect_SafeMode
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_SafeMode = value
        End Set
    End Property

    ''' <summary>
    ''' ShutDown is stored in its own field like the other server states, so assigning it leaves
    ''' Reboot and BootMode unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Der Server wird heruntergefahren.' an.")>
    Public Overrides Property [des_Login_Reconnect_ShutDown]() As String
        Get
            Return Me._des_Login_Reconnect_ShutDown
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_ShutDown = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last override in the first region. #Region only folds code in the editor and has
    ''' no effect on how the grid groups or orders these properties.
    ''' </summary>
    <System.ComponentModel.Category("Login")>
    <System.ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Login - Unbekannter Serverzustand' an.")>
    Public Overrides Property [des_Login_Reconnect_UnknownState]() As String
        Get
            Return Me._des_Login_Reconnect_UnknownState
        End Get
        Set(value As String)
            Me._des_Login_Reconnect_UnknownState = value
        End Set
    End Property

#End Region

#Region "2"

    ''' <summary>
    ''' With DesignerSerializationVisibility.Content, designer serialization writes out the members
    ''' of the object this property returns. It does not assign a new object through the setter.
    ''' Saving and loading therefore go through the getter, so the field must hold an instance by
    ''' then. If it is Nothing, this caption has nothing to persist.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunden-Zusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [btn_Main_Customer_AdditionalInfo]() As TextType
        Get
            ' The getter returns the stored instance itself, not a new one. Content serialization
            ' reads its members from this instance.
            Return Me._btn_Main_Customer_AdditionalInfo
        End Get
        Set(value As TextType)
            ' This property is typed TextType, but the labels below are typed Text. Each override
            ' must keep the exact type its base member declares, or it will not compile.
            Me._btn_Main_Customer_AdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Like the button caption, every label caption uses Content visibility. The same rule applies
    ''' to each one: the getter must return an instance, or that label's contents are not saved.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Headline]() As Text
        Get
            ' The headline is read and written like every other label here. There is one Text
            ' field per property, with no lookup by key and no storage shared between labels.
            Return Me._lbl_Main_Customer_AdditionalInfo_Headline
        End Get
        Set(value As Text)
            ' A new Text assigned here is what later reads of the headline return. Labels in the
            ' Login region and in this one never share a field.
            Me._lbl_Main_Customer_AdditionalInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerNumber, DebitorNumber and CustomerIdentifier, with the hints 'Kunden-Nummer',
    ''' 'Debitoren-Nummer' and 'Kunden-Kennung', are three distinct overrides. Each is backed by its
    ''' own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerNumber]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The name DebitorNumber must match the base member's spelling, since an override has to carry
    ''' the name the base class declares.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Debitoren-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_DebitorNumber]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_DebitorNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_DebitorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The word Category in this property's name is unrelated to the Category attribute above it.
    ''' That attribute decides only which grid group the entry falls under.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Category]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Category
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerType is a label caption, so the property stores display text only. No list of
    ''' customer types is held or checked here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerType]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerType
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerType = value
        End Set
    End Property

    ''' <summary>
    ''' Only the label caption is stored. The property holds no date and does no date formatting.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunde seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerSince]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerSince
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerSince = value
        End Set
    End Property

    ''' <summary>
    ''' The Group in this name matches the hint's 'Kunden-Gruppe'. It is not the property grid
    ''' group, which comes from the Category attribute alone.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Group]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Group
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Group = value
        End Set
    End Property

    ''' <summary>
    ''' Trade's hint reads 'Branche'. As with the other labels, the stored Text is the caption, and
    ''' nothing validates it against the hint.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Branche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Trade]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Trade
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Trade = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this label never changes CustomerNumber or DebitorNumber, because each of the three
    ''' writes only its own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Kennung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerIdentifier]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerIdentifier
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerIdentifier = value
        End Set
    End Property

    ''' <summary>
    ''' Tour and TourSort are neighbouring labels with separate fields. A translator has to fill
    ''' both, because neither falls back to the other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Tour]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Tour
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Tour = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Tour-Sortierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_TourSort]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_TourSort
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_TourSort = value
        End Set
    End Property

    ''' <summary>
    ''' Distance stores only the label caption. The property holds no distance value or unit and
    ''' computes nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Entfernung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Distance]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Distance
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Distance = value
        End Set
    End Property

    ''' <summary>
    ''' ContactFrequency ('Kontakt-Rhythmus') and ContactInfo ('Kontakt-Information') are separate
    ''' labels. The shared Contact prefix links them only by name.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontakt-Rhythmus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_ContactFrequency]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_ContactFrequency
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_ContactFrequency = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontakt-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_ContactInfo]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_ContactInfo
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_ContactInfo = value
        End Set
    End Property

    ''' <summary>
    ''' SalesArea and TradingArea, with the hints 'Verkaufs-Fläche' and 'Einzugsgebiet', keep
    ''' distinct fields, so each must be filled on its own.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Verkaufs-Fläche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_SalesArea]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_SalesArea
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_SalesArea = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Einzugsgebiet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_TradingArea]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_TradingArea
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_TradingArea = value
        End Set
    End Property

    ''' <summary>
    ''' CustomerLock and CustomerLockInfo carry the hints 'Kundensperre' and 'Sperr-Information'.
    ''' This class only stores the two captions and enforces no lock itself.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kundensperre' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerLock]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerLock
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerLock = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here ties this label's content to CustomerLock, since both are independent Text
    ''' values with their own fields.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sperr-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_CustomerLockInfo]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerLockInfo
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_CustomerLockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Other1, Other2 and Other3 share one hint text. The grid tells them apart only by name, and
    ''' each keeps its own field, so filling one leaves the others as they were.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Other1]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Other1
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Other1 = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Other2]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Other2
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Other2 = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_Other3]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Other3
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_Other3 = value
        End Set
    End Property

    ''' <summary>
    ''' DocumentTextHeader and DocumentTextFooter are the captions named by the hints
    ''' 'Beleg-Kopftext' and 'Beleg-Fußtext', and each has its own field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Beleg-Kopftext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_DocumentTextHeader]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_DocumentTextHeader
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_DocumentTextHeader = value
        End Set
    End Property

    ''' <summary>
    ''' The footer uses Content serialization like the header. A Nothing field here leaves only the
    ''' footer with nothing to save, whatever the header holds.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Beleg-Fußtext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_DocumentTextFooter]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_DocumentTextFooter
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_DocumentTextFooter = value
        End Set
    End Property

    ''' <summary>
    ''' The Online captions use the same Main_Customer_AdditionalInfo category as the rest of this
    ''' group. A different category string would move them to their own group in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_OnlineHeadline]() As Text
        Get
            ' OnlineHeadline is a separate field from the Headline label at the top of this
            ' region, so setting one headline leaves the other unchanged.
            Return Me._lbl_Main_Customer_AdditionalInfo_OnlineHeadline
        End Get
        Set(value As Text)
            Me._lbl_Main_Customer_AdditionalInfo_OnlineHeadline = value
        End Set
    End Property

    ''' <summary>
    ''' As with every label here, the setter replaces the whole Text reference. Nothing rejects
    ''' Nothing, and the getter then returns Nothing too.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Zugang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property [lbl_Main_Customer_AdditionalInfo_OnlineAccess]() As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_OnlineAccess
        End Get
        Set(value As Text)
            ' After this assignment, the getter returns the new value. No other label in the
            ' region is touched, and this is the last override in the class.
            Me._lbl_Main_Customer_AdditionalInfo_OnlineAccess = value
        End Set
    End Property

#End Region

End Class
