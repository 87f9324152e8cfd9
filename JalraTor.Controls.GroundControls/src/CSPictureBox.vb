' Shows one of three bitmaps (enabled, disabled, active) picked by PictureBoxType and
' PictureBoxState, together with a localized tooltip. Setting either property calls SetCsStyle,
' which clones fresh bitmaps from CSGroundControlStyles and disposes the ones it replaced, and
' then SetLanguage, which picks the tooltip text for the type. The mouse-down, mouse-up and
' EnabledChanged handlers switch Image among the three cached bitmaps, and PictureBoxActivHold
' lets the active bitmap stay after the button is released. When the type is None the control acts
' as a plain image holder instead, with a right-click menu to copy the image, paste one from the
' clipboard, or save it to the desktop.
Imports System.ComponentModel
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Language

''' <summary>
''' Each instance keeps its own clones of the shared style bitmaps and only ever shows those clones,
''' so disposing them in SetCsStyle leaves the style images themselves untouched for other controls.
''' </summary>
Public Class CSPictureBox

    ''' <summary>
    ''' Declared WithEvents so that MeToolTip_Popup can attach through its Handles clause; each
    ''' control has its own tooltip, and its colors are refreshed in SetCsStyle and its text in
    ''' SetLanguage.
    ''' </summary>
    Private WithEvents MeToolTip As New ToolTip()
    ''' <summary>
    ''' The three bitmaps below are clones owned by this control, replaced together in SetCsStyle;
    ''' they stay Nothing while the type is None, because no case there loads images for None.
    ''' </summary>
    Private _picEnabled As Bitmap
    Private _picDisabled As Bitmap
    Private _picActiv As Bitmap

    ''' <summary>
    ''' Last text chosen by SetLanguage; for a type with no case in that Select it keeps the
    ''' previous value, which starts out as Nothing.
    ''' </summary>
    Private _TranslationToolTipNormal As String

    ''' <summary>
    ''' Calling New on an enum yields its zero value, so the control starts in offState.
    ''' </summary>
    Private _PictureBoxState As New PictureBoxState_Enum
    ''' <summary>
    ''' Starts at None, so a freshly built control behaves as an image holder with the context menu
    ''' until a type is assigned.
    ''' </summary>
    Private _PictureBoxType As enumPictureBoxType = enumPictureBoxType.None
    ''' <summary>
    ''' Flipped on every mouse-down for any type other than None, and set directly through
    ''' PictureBoxActiv; read by MouseUp and EnabledChanged to decide between the active and the
    ''' normal bitmap.
    ''' </summary>
    Private _PictureBoxActiv As Boolean = False

    ''' <summary>
    ''' The state only matters in SetCsStyle for types that have two image sets: onState picks the
    ''' Full set (Collapse for CollapseExpand), offState picks the Empty set (Expand); every other
    ''' type ignores it.
    ''' </summary>
    Public Enum PictureBoxState_Enum
        offState = 0
        onState = 1
    End Enum
    ''' <summary>
    ''' The numeric values are not in declaration order and have gaps; the shown code only compares
    ''' members by name, never by number, so nothing here relies on the values themselves.
    ''' </summary>
    Public Enum enumPictureBoxType
        None = 0
        Button0 = 1
        Button1 = 2
        Button2 = 3
        Button3 = 4
        Button4 = 5
        Button5 = 6
        Button6 = 7
        Button7 = 8
        Button8 = 9
        Button9 = 10
        ButtonAsterisk = 11
        ButtonSharp = 12
        'mit Gesprach
        [Event] = 13
        History = 122
        Reminder = 115
        CommercialAgency = 14
        Billing = 15
        IncomingPayments = 16
        InwardGoodsMovement = 116
        Ticket = 117
        Calendar = 121
        MainCommunication = 118
        MainPhone = 119
        MainEMail = 120
        'im Gesprach
        SaveInfo = 17
        AddressLinking = 18
        DocumentLinking = 19
        CopyPdf = 101
        GotoIncomingPayments = 102
        GotoDocument = 103
        PaymentShedule = 104
        Letter = 20
        SearchAssistant = 21
        ContactPersonAdditionalInfo = 22
        ContactPersonSignature = 51
        AddressNotice = 23
        AddressInfo = 24
        ShowEdit = 25
        ShowEditVariable = 26
        ShowEditRestoreCurrent = 27
        ShowEditDeleteVariable = 28
        PrintChoiceTransfer = 29
        Picture = 30
        Report = 31
        ReportDirect = 42
        Label = 43 'Label muss raus, weil sonst die PictureBoxAbschnitte nicht mehr funktionieren
        Report_IP = 44
        Report_DME = 45
        Report_Dunning = 46
        ButtonUp = 32
        ButtonDown = 33
        ResizeWindow = 34
        Copy = 35
        Paste = 36
        CollapseExpand = 37
        AddressCharting = 38
        AddressChartingSetting = 39
        EMail = 40
        Print = 41
        EMailSmall = 50
        Meeting = 52
        Ebay = 61
        ExcelCalculation = 81
        SaveInfoHistory = 71
        TeamViewer = 72
        Transfer = 73
        Random = 91
        PasswordChar = 92
        Audio = 100

        Undock = 201
        ShowInMap = 202
        AutoBill = 211
        ProvisionHistory = 212


        MOREOpenVisit = 800

        Jira = 900
        CS = 1000
    End Enum
    ''' <summary>
    ''' Only read in Me_MouseDown: the Paste item is offered only when EditMode differs from its
    ''' default value, so a control left at the default never accepts a pasted image.
    ''' </summary>
    <Category("JalraTor")>
    Public Property EditMode As enumEditMode = Nothing
    ''' <summary>
    ''' The setter re-runs SetCsStyle and SetLanguage on every assignment, even when the value is
    ''' unchanged, so each set re-clones all three bitmaps and disposes the previous ones.
    ''' </summary>
    <Category("JalraTor")>
    Public Property PictureBoxState As PictureBoxState_Enum
        Get
            Return _PictureBoxState
        End Get
        Set(ByVal value As PictureBoxState_Enum)
            _PictureBoxState = value
            ' Images are loaded before the tooltip; neither call depends on the other, but both
            ' must run so that picture and tooltip text match the new state.
            Call SetCsStyle()
            Call SetLanguage()
        End Set
    End Property
    ''' <summary>
    ''' Like PictureBoxState, any assignment reloads the bitmaps and the tooltip; changing the type
    ''' is the normal way to move a control from None to a styled button.
    ''' </summary>
    <Category("JalraTor")>
    Public Property PictureBoxType As enumPictureBoxType
        Get
            Return _PictureBoxType
        End Get
        Set(ByVal value As enumPictureBoxType)
            _PictureBoxType = value
            Call SetCsStyle()
            Call SetLanguage()
        End Set
    End Property
    ''' <summary>
    ''' Read only in Me_MouseUp; when True and the control has been toggled active by a press, the
    ''' active bitmap stays shown after the mouse is released.
    ''' </summary>
    <Category("JalraTor")>
    Public Property PictureBoxActivHold As Boolean
    ''' <summary>
    ''' Lets code set the active flag without a mouse press; the getter returns the same field that
    ''' mouse-down toggles.
    ''' </summary>
    <Category("JalraTor")>
    Public Property PictureBoxActiv As Boolean
        Get
            Return _PictureBoxActiv
        End Get
        Set(ByVal value As Boolean)
            _PictureBoxActiv = value
            ' True shows the active bitmap at once, even if the control is disabled; False routes
            ' through the mouse-up logic, which ignores both of its arguments, so passing Nothing
            ' is enough.
            If value Then
                Me.Image = _picActiv
            Else
                ' With the flag now False, the mouse-up test passes for every type except None and
                ' restores the enabled or disabled bitmap; for None nothing changes.
                Call Me_MouseUp(Nothing, Nothing)
            End If
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must run first because the code below sets images and texts on the menu
    ''' items it creates.
    ''' </summary>
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        '### SetCsStyle
        Call SetCsStyle()
        ' At this point the type is still None, so SetCsStyle loaded no bitmaps and set Image to
        ' Nothing, and SetLanguage, which has no None case, left the tooltip text as Nothing.
        Call SetLanguage()

        '### ContextMenu vorbereiten
        Me.mnuCopy.Image = CSGroundControlStyles.PictureBoxStyle.img_mnu_Copy
        ' The context menu images and captions are set only here; later SetLanguage calls refresh
        ' the tooltip but not these menu texts.
        Me.mnuCopy.Text = CSLanguageInit.CSlanguage.PictureBox_mnu_Copy
        Me.mnuPaste.Image = CSGroundControlStyles.PictureBoxStyle.img_mnu_Paste
        Me.mnuPaste.Text = CSLanguageInit.CSlanguage.PictureBox_mnu_Paste
        Me.mnuSaveOnDesktop.Image = CSGroundControlStyles.PictureBoxStyle.img_mnu_SaveOnDesktop
        Me.mnuSaveOnDesktop.Text = CSLanguageInit.CSlanguage.PictureBox_mnu_SaveOnDesktop
    End Sub

    ''' <summary>
    ''' Maps the current type, and for some types the state, to an image set in
    ''' CSGroundControlStyles.PictureBoxStyle. It clones its Enabled, Disabled and Clicked bitmaps
    ''' into the three fields, shows the enabled or disabled one, disposes the replaced clones and
    ''' reapplies the tooltip style. Called from the constructor and from both property setters.
    ''' </summary>
    Public Sub SetCsStyle()
        Try
            ' Style changes can arrive while the control is being torn down; skipping the work
            ' then avoids assigning an Image to a control that is disposed or disposing.
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                ' Keeps the outgoing bitmaps so they can be disposed after the new ones are in
                ' place; disposing them first would leave Image pointing at a disposed bitmap for
                ' a moment.
                Dim l_old As Bitmap() = {Me._picEnabled, Me._picDisabled, Me._picActiv}

                ' Every member except None has a case, so for None the three fields keep their
                ' earlier bitmaps, and the code below puts _picEnabled (Nothing if none was ever
                ' loaded) back into Image.
                Select Case _PictureBoxType
                    ' Each case clones all three bitmaps of its set, so this control can dispose
                    ' them later without touching the shared style images.
                    Case enumPictureBoxType.Undock
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Undock.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Undock.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Undock.Clicked.Clone
                    Case enumPictureBoxType.Event
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Event.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Event.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Event.Clicked.Clone
                    Case enumPictureBoxType.Reminder
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Reminder.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Reminder.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Reminder.Clicked.Clone
                    Case enumPictureBoxType.History
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_History.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_History.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_History.Clicked.Clone
                    Case enumPictureBoxType.CommercialAgency
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_CommercialAgency.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_CommercialAgency.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_CommercialAgency.Clicked.Clone
                    Case enumPictureBoxType.Billing
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Billing.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Billing.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Billing.Clicked.Clone
                    Case enumPictureBoxType.IncomingPayments
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_IncomingPayments.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_IncomingPayments.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_IncomingPayments.Clicked.Clone
                    Case enumPictureBoxType.InwardGoodsMovement
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_InwardGoodsMovement.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_InwardGoodsMovement.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_InwardGoodsMovement.Clicked.Clone
                    Case enumPictureBoxType.Ticket
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Ticket.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Ticket.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Ticket.Clicked.Clone

                    Case enumPictureBoxType.Calendar
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Calendar.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Calendar.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Calendar.Clicked.Clone

                    Case enumPictureBoxType.MainCommunication
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_MainCommunication.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_MainCommunication.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_MainCommunication.Clicked.Clone
                    Case enumPictureBoxType.MainPhone
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_MainPhone.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_MainPhone.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_MainPhone.Clicked.Clone
                    Case enumPictureBoxType.MainEMail
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_MainEMail.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_MainEMail.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_MainEMail.Clicked.Clone

                    ' The twelve dial-pad types each map to their own DialButton set; together
                    ' with the empty tooltips in SetLanguage they form a keypad of image buttons.
                    Case enumPictureBoxType.Button0
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_0.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_0.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_0.Clicked.Clone
                    Case enumPictureBoxType.Button1
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_1.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_1.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_1.Clicked.Clone
                    Case enumPictureBoxType.Button2
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_2.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_2.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_2.Clicked.Clone
                    Case enumPictureBoxType.Button3
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_3.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_3.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_3.Clicked.Clone
                    Case enumPictureBoxType.Button4
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_4.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_4.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_4.Clicked.Clone
                    Case enumPictureBoxType.Button5
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_5.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_5.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_5.Clicked.Clone
                    Case enumPictureBoxType.Button6
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_6.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_6.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_6.Clicked.Clone
                    Case enumPictureBoxType.Button7
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_7.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_7.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_7.Clicked.Clone
                    Case enumPictureBoxType.Button8
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_8.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_8.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_8.Clicked.Clone
                    Case enumPictureBoxType.Button9
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_9.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_9.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_9.Clicked.Clone
                    Case enumPictureBoxType.ButtonSharp
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Sharp.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Sharp.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Sharp.Clicked.Clone
                    Case enumPictureBoxType.ButtonAsterisk
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Asterisk.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Asterisk.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DialButton_Asterisk.Clicked.Clone

                    Case enumPictureBoxType.SaveInfo
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_SaveInfo.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_SaveInfo.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_SaveInfo.Clicked.Clone
                    Case enumPictureBoxType.SaveInfoHistory
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_SaveInfoHistory.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_SaveInfoHistory.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_SaveInfoHistory.Clicked.Clone
                    Case enumPictureBoxType.AddressLinking
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressLinking.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressLinking.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressLinking.Clicked.Clone
                    Case enumPictureBoxType.DocumentLinking
                        ' The reads of PictureBoxState here and in the cases below go through the
                        ' property getter, which returns the field the setter has already updated,
                        ' so a state change is visible before these lines run.
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_DocumentLinking_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.CopyPdf
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_CopyPdf.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_CopyPdf.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_CopyPdf.Clicked.Clone
                    Case enumPictureBoxType.GotoIncomingPayments
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_GotoIncomingPayments.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_GotoIncomingPayments.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_GotoIncomingPayments.Clicked.Clone
                    Case enumPictureBoxType.GotoDocument
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_GotoDocument.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_GotoDocument.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_GotoDocument.Clicked.Clone
                    Case enumPictureBoxType.PaymentShedule
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_PaymentShedule.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_PaymentShedule.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_PaymentShedule.Clicked.Clone
                    Case enumPictureBoxType.ExcelCalculation
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ExcelCalculation.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ExcelCalculation.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ExcelCalculation.Clicked.Clone
                    Case enumPictureBoxType.Meeting
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Meeting.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Meeting.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Meeting.Clicked.Clone
                    Case enumPictureBoxType.CollapseExpand
                        ' onState shows the Collapse set and offState the Expand set, so a caller
                        ' can flip the arrow by toggling PictureBoxState.
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Collapse.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Collapse.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Collapse.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Expand.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Expand.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_CollapseExpand_Expand.Clicked.Clone

                        End If
                    ' The Letter type draws from the img_Word image set; there is no img_Letter
                    ' entry used here.
                    Case enumPictureBoxType.Letter
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Word.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Word.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Word.Clicked.Clone
                    Case enumPictureBoxType.Jira
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            ' Unlike the other cases, each Jira bitmap is copied only if the style
                            ' provides it; a missing one leaves the previous clone in the field,
                            ' and the disposal loop below then keeps it because it is still
                            ' referenced.
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Enabled Is Nothing Then Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Enabled.Clone
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Disabled Is Nothing Then Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Disabled.Clone
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Clicked Is Nothing Then Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Jira_Full.Clicked.Clone
                        Else
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Enabled Is Nothing Then Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Enabled.Clone
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Disabled Is Nothing Then Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Disabled.Clone
                            If Not CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Clicked Is Nothing Then Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Jira_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.Report
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Report.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Report.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Report.Clicked.Clone
                    Case enumPictureBoxType.Report_IP
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Report_IP.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Report_IP.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Report_IP.Clicked.Clone
                    Case enumPictureBoxType.Report_DME
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Report_DME.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Report_DME.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Report_DME.Clicked.Clone
                    Case enumPictureBoxType.Report_Dunning
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Report_Dunning.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Report_Dunning.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Report_Dunning.Clicked.Clone
                    Case enumPictureBoxType.ReportDirect
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ReportDirect.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ReportDirect.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ReportDirect.Clicked.Clone
                    Case enumPictureBoxType.Label
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Label.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Label.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Label.Clicked.Clone
                    Case enumPictureBoxType.EMail
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_EMail.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_EMail.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_EMail.Clicked.Clone
                    Case enumPictureBoxType.EMailSmall
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_EMailSmall.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_EMailSmall.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_EMailSmall.Clicked.Clone
                    Case enumPictureBoxType.SearchAssistant
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_SearchAssistant.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_SearchAssistant.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_SearchAssistant.Clicked.Clone
                    Case enumPictureBoxType.ContactPersonAdditionalInfo
                        ' Same pattern as DocumentLinking: onState loads the Full set, offState
                        ' the Empty set; AddressNotice, AddressInfo, Picture, PrintChoiceTransfer
                        ' and ContactPersonSignature follow it as well.
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonAdditionalInfo_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.ContactPersonSignature
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ContactPersonSignature_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.AddressNotice
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressNotice_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.AddressInfo
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressInfo_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.Picture
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Picture_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Picture_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Picture_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Picture_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Picture_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Picture_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.ShowEdit
                        ' ShowEdit takes the ShowEdit_Mode set; the three related types below use
                        ' the Variable, RestoreStandard and Delete sets.
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Mode.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Mode.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Mode.Clicked.Clone
                    Case enumPictureBoxType.ShowEditVariable
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Variable.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Variable.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Variable.Clicked.Clone
                    Case enumPictureBoxType.ShowEditRestoreCurrent
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_RestoreStandard.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_RestoreStandard.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_RestoreStandard.Clicked.Clone
                    Case enumPictureBoxType.ShowEditDeleteVariable
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Delete.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Delete.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ShowEdit_Delete.Clicked.Clone
                    Case enumPictureBoxType.PrintChoiceTransfer
                        If PictureBoxState = PictureBoxState_Enum.onState Then
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Full.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Full.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Full.Clicked.Clone
                        Else
                            Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Empty.Enabled.Clone
                            Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Empty.Disabled.Clone
                            Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_PrintChoiceTransfer_Empty.Clicked.Clone
                        End If
                    Case enumPictureBoxType.ButtonUp
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Up.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Up.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Up.Clicked.Clone
                    Case enumPictureBoxType.ButtonDown
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Down.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Down.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Down.Clicked.Clone
                    Case enumPictureBoxType.ResizeWindow
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Resize.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Resize.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Resize.Clicked.Clone

                    Case enumPictureBoxType.Audio
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Audio.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Audio.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Audio.Clicked.Clone
                    Case enumPictureBoxType.Copy
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Copy.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Copy.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Copy.Clicked.Clone
                    Case enumPictureBoxType.Paste
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Paste.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Paste.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Paste.Clicked.Clone

                    Case enumPictureBoxType.AddressCharting
                        ' Both charting types use sets named AddressStatistic_* rather than sets
                        ' named after the type.
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_Charting.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_Charting.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_Charting.Clicked.Clone
                    Case enumPictureBoxType.AddressChartingSetting
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_ChartSetting.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_ChartSetting.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AddressStatistic_ChartSetting.Clicked.Clone
                    Case enumPictureBoxType.Print
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Print.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Print.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Print.Clicked.Clone

                    Case enumPictureBoxType.ShowInMap
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ShowMap.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ShowMap.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ShowMap.Clicked.Clone

                    Case enumPictureBoxType.MOREOpenVisit
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_MOREOpenVisit.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_MOREOpenVisit.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_MOREOpenVisit.Clicked.Clone

                    Case enumPictureBoxType.CS
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_CS.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_CS.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_CS.Clicked.Clone

                    Case enumPictureBoxType.Ebay
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Ebay.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Ebay.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Ebay.Clicked.Clone

                    Case enumPictureBoxType.TeamViewer
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_TeamViewer.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_TeamViewer.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_TeamViewer.Clicked.Clone

                    Case enumPictureBoxType.AutoBill
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_AutoBill.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_AutoBill.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_AutoBill.Clicked.Clone
                    Case enumPictureBoxType.ProvisionHistory
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_ProvisionHistory.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_ProvisionHistory.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_ProvisionHistory.Clicked.Clone

                    Case enumPictureBoxType.Transfer
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Transfer.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Transfer.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Transfer.Clicked.Clone

                    Case enumPictureBoxType.Random
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_Random.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_Random.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_Random.Clicked.Clone

                    Case enumPictureBoxType.PasswordChar
                        Me._picEnabled = CSGroundControlStyles.PictureBoxStyle.img_PasswordChar.Enabled.Clone
                        Me._picDisabled = CSGroundControlStyles.PictureBoxStyle.img_PasswordChar.Disabled.Clone
                        Me._picActiv = CSGroundControlStyles.PictureBoxStyle.img_PasswordChar.Clicked.Clone

                End Select
                ' Zoom is applied on every restyle, so any SizeMode set in the designer is
                ' replaced once a style is applied.
                Me.SizeMode = PictureBoxSizeMode.Zoom
                ' This chooses only between enabled and disabled and ignores _PictureBoxActiv, so
                ' a control that is active shows its normal bitmap after a restyle until the next
                ' press or PictureBoxActiv assignment.
                If Me.Enabled Then
                    Me.Image = _picEnabled
                Else
                    Me.Image = _picDisabled
                End If
                ' An old bitmap is disposed only when it is no longer in any field and not in
                ' Image. For example, after a state change on DocumentLinking all three old clones
                ' are disposed; for None, or for Jira with a missing style image, the unchanged
                ' fields still hold them, so they survive.
                For Each l_bmp As Bitmap In l_old
                    If l_bmp IsNot Nothing AndAlso l_bmp IsNot Me._picEnabled AndAlso l_bmp IsNot Me._picDisabled AndAlso l_bmp IsNot Me._picActiv AndAlso l_bmp IsNot Me.Image Then l_bmp.Dispose()
                Next

                ' The tooltip look comes from the shared tooltip style and is refreshed here, so a
                ' style change reaches the tooltip too.
                Me.MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
                Me.MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
                Me.MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

            End If
        Catch ex As Exception
            ' Any failure while loading images is swallowed so that a bad style entry cannot crash
            ' the form; with a debugger attached execution stops here so the exception can be
            ' inspected.
            If Debugger.IsAttached Then Debugger.Break()
        End Try
    End Sub
    ''' <summary>
    ''' Picks the tooltip text for the current type from CSLanguageInit.CSlanguage and attaches it
    ''' to this control. Called after SetCsStyle from both setters and again on every click, so a
    ''' language switch shows up on the next click. Types without a case, such as None, Ticket,
    ''' Calendar or Print, keep the previous text.
    ''' </summary>
    Public Sub SetLanguage()

        'Tooltip
        Select Case Me._PictureBoxType
            Case enumPictureBoxType.Event
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxEvent_3ToolTipNormal
            Case enumPictureBoxType.Reminder
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReminder_3ToolTipNormal
            Case enumPictureBoxType.History
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxHistory_3ToolTipNormal
            Case enumPictureBoxType.CommercialAgency
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxCommercialAgency_3ToolTipNormal
            Case enumPictureBoxType.Billing
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxBilling_3ToolTipNormal
            Case enumPictureBoxType.Undock
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxUndock_3ToolTipNormal
            Case enumPictureBoxType.IncomingPayments
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxIncomingPayments_3ToolTipNormal
            Case enumPictureBoxType.InwardGoodsMovement
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxInwardGoodsMovement_3ToolTipNormal
            ' The twelve dial-pad types are given an empty string instead of a translated text.
            Case enumPictureBoxType.Button0
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button1
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button2
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button3
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button4
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button5
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button6
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button7
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button8
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.Button9
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.ButtonSharp
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.ButtonAsterisk
                Me._TranslationToolTipNormal = ""
            Case enumPictureBoxType.SaveInfo
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxSaveInfo_3ToolTipNormal
            Case enumPictureBoxType.SaveInfoHistory
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxSaveInfoHistory_3ToolTipNormal
            Case enumPictureBoxType.AddressLinking
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxAddressLinking_3ToolTipNormal
            Case enumPictureBoxType.DocumentLinking
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxDocumentLinking_3ToolTipNormal
            Case enumPictureBoxType.CopyPdf
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxCopyPdf_3ToolTipNormal
            Case enumPictureBoxType.GotoIncomingPayments
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxGotoIncomingPayments_3ToolTipNormal
            Case enumPictureBoxType.GotoDocument
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxGotoDocument_3ToolTipNormal
            Case enumPictureBoxType.PaymentShedule
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxPaymentShedule_3ToolTipNormal
            Case enumPictureBoxType.ExcelCalculation
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxExcelCalculation_3ToolTipNormal
            Case enumPictureBoxType.Meeting
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxMeeting_3ToolTipNormal
            Case enumPictureBoxType.CollapseExpand
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxCollapseExpand_3ToolTipNormal
            Case enumPictureBoxType.Letter
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxLetter_3ToolTipNormal
            Case enumPictureBoxType.Jira
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxJira_3ToolTipNormal
            Case enumPictureBoxType.Report
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReport_3ToolTipNormal
            Case enumPictureBoxType.Report_IP
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReport_IP_3ToolTipNormal
            Case enumPictureBoxType.Report_Dunning
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReport_Dunning_3ToolTipNormal
            Case enumPictureBoxType.Report_DME
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReport_DME_3ToolTipNormal
            Case enumPictureBoxType.ReportDirect
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxReportDirect_3ToolTipNormal
            Case enumPictureBoxType.Label
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxLabel_3ToolTipNormal
            ' EMail and EMailSmall share one translated text, although SetCsStyle gives them
            ' different image sets.
            Case enumPictureBoxType.EMail, enumPictureBoxType.EMailSmall
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxEMail_3ToolTipNormal
            Case enumPictureBoxType.SearchAssistant
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxSearchAssistant_3ToolTipNormal
            Case enumPictureBoxType.ContactPersonAdditionalInfo
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxContactPersonAdditionalInfo_3ToolTipNormal
            Case enumPictureBoxType.ContactPersonSignature
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxContactPersonSignature_3ToolTipNormal
            Case enumPictureBoxType.AddressNotice
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxAddressNotice_3ToolTipNormal
            Case enumPictureBoxType.AddressInfo
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxAddressInfo_3ToolTipNormal
            Case enumPictureBoxType.Picture
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxPicture_3ToolTipNormal
            Case enumPictureBoxType.ShowEdit
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxShowEdit_3ToolTipNormal
            Case enumPictureBoxType.ShowEditVariable
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxShowEditVariable_3ToolTipNormal
            Case enumPictureBoxType.ShowEditRestoreCurrent
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxShowEditRestoreCurrent_3ToolTipNormal
            Case enumPictureBoxType.ShowEditDeleteVariable
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxShowEditDeleteVariable_3ToolTipNormal
            Case enumPictureBoxType.PrintChoiceTransfer
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxPrintChoiceTransfer_3ToolTipNormal
            Case enumPictureBoxType.ButtonUp
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxButtonUp_3ToolTipNormal
            Case enumPictureBoxType.ButtonDown
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxButtonDown_3ToolTipNormal

            Case enumPictureBoxType.Audio
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxAudio_3ToolTipNormal
            Case enumPictureBoxType.Copy
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxCopy_3ToolTipNormal
            Case enumPictureBoxType.Paste
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxPaste_3ToolTipNormal

            Case enumPictureBoxType.ShowInMap
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxShowMap_3ToolTipNormal

            Case enumPictureBoxType.MOREOpenVisit
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxMOREOpenVisit_3ToolTipNormal
            Case enumPictureBoxType.CS
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxCs_3ToolTipNormal
            Case enumPictureBoxType.TeamViewer
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxTeamViewer_3ToolTipNormal

            Case enumPictureBoxType.AutoBill
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxAutoBill_3ToolTipNormal
            Case enumPictureBoxType.ProvisionHistory
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxProvisionHistory_3ToolTipNormal

            Case enumPictureBoxType.Transfer
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxTransfer_3ToolTipNormal

            Case enumPictureBoxType.Random
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxRandom_3ToolTipNormal

            Case enumPictureBoxType.PasswordChar
                Me._TranslationToolTipNormal = CSLanguageInit.CSlanguage.PictureBoxPasswordChar_3ToolTipNormal

        End Select

        ' Same disposal guard as in SetCsStyle; SetToolTip on a disposed control could throw, and
        ' any exception here is ignored so a failed tooltip update never breaks the caller.
        Try
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then Me.MeToolTip.SetToolTip(Me, Me._TranslationToolTipNormal)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the tooltip text and hides the tooltip, so the balloon does not stay on screen after
    ''' a click and shows current text next time.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        Call Me.SetLanguage()
        Call Me.MeToolTip.Hide(Me)
    End Sub
    ''' <summary>
    ''' For a styled type a press toggles the active flag and shows the active bitmap; for None a
    ''' right press opens the context menu with Copy and Save, or with Paste when there is no image
    ''' to offer.
    ''' </summary>
    Sub Me_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown

        ' All three items are hidden first so the menu shows only the ones chosen below; otherwise
        ' items left visible from an earlier opening would reappear.
        Me.mnuCopy.Visible = False
        Me.mnuPaste.Visible = False
        Me.mnuSaveOnDesktop.Visible = False

        '### wenn das PictureBoxType = None ist, dann dem Menschen die ContextMenü anbieten
        If Me.PictureBoxType = enumPictureBoxType.None Then
            ' Only the right button opens the menu; left and middle presses on a None control do
            ' nothing.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' An image one pixel high is treated the same as no image, so the menu switches to
                ' offering Paste instead of Copy and Save.
                If Not Me.Image Is Nothing AndAlso Not Me.Image.Height = 1 Then
                    Me.mnuCopy.Visible = True
                    Me.mnuSaveOnDesktop.Visible = True
                    'Kopieren
                    Call Me.cmnu.Show(Me, e.Location)
                Else
                    ' Paste is offered only when the clipboard holds an image and EditMode is not
                    ' its default; if either fails, no menu opens at all.
                    Dim tmpimg As Image = System.Windows.Forms.Clipboard.GetImage()
                    If Not tmpimg Is Nothing AndAlso Not Me.EditMode = Nothing Then
                        Me.mnuPaste.Visible = True
                        'einfügen
                        Call Me.cmnu.Show(Me, e.Location)
                    End If
                End If

            End If
        Else
            ' The toggle happens on any mouse button, and Image shows the active bitmap regardless
            ' of the new flag value; Me_MouseUp then decides whether it stays.
            Me._PictureBoxActiv = Not Me._PictureBoxActiv
            Me.Image = Me._picActiv

            ' Taking focus on press lets keyboard and focus-based logic in the host form treat
            ' this control as the one just used.
            Call Me.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Puts back the enabled or disabled bitmap after a press unless PictureBoxActivHold is on and
    ''' the flag is active. Also called from the PictureBoxActiv setter with both arguments Nothing,
    ''' which works because neither is read.
    ''' </summary>
    Private Sub Me_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If Not Me.PictureBoxType = enumPictureBoxType.None Then
            ' With Hold True, a first press sets the flag to True and this test is False, so the
            ' active bitmap stays; a second press sets it back to False and the test is True, so
            ' the normal bitmap returns. With Hold False the test is always True.
            If Not Me._PictureBoxActiv Or Not Me.PictureBoxActivHold Then
                If Me.Enabled Then
                    Me.Image = Me._picEnabled
                Else
                    Me.Image = Me._picDisabled
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Keeps Image in step with Enabled: an active control that is enabled again shows the active
    ''' bitmap, and disabling always shows the disabled one, whatever the active flag is.
    ''' </summary>
    Private Sub Me_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Me._PictureBoxActiv Then
                Me.Image = Me._picActiv
            Else
                Me.Image = Me._picEnabled
            End If
        Else
            Me.Image = Me._picDisabled
        End If
    End Sub
    Private Sub Me_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
    End Sub
    ''' <summary>
    ''' Cancelling the popup hides every tooltip of this control while the global style option
    ''' ToolTipShow is off, without clearing the text set by SetLanguage.
    ''' </summary>
    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub

    ''' <summary>
    ''' The clipboard is cleared first so that only the bitmap format is left, then the displayed
    ''' image is placed on it.
    ''' </summary>
    Private Sub mnuCopy_Click(sender As Object, e As EventArgs) Handles mnuCopy.Click
        System.Windows.Forms.Clipboard.Clear()
        System.Windows.Forms.Clipboard.SetData(DataFormats.Bitmap, Image)
    End Sub

    ''' <summary>
    ''' The menu was shown only when the clipboard held an image, but the clipboard can change
    ''' before the click; in that case GetImage returns Nothing and the image is cleared.
    ''' </summary>
    Private Sub mnuPaste_Click(sender As Object, e As EventArgs) Handles mnuPaste.Click
        Me.Image = System.Windows.Forms.Clipboard.GetImage
    End Sub

    ''' <summary>
    ''' Writes a copy of the displayed image to the user's desktop under a tick-count file name,
    ''' then opens Explorer with that file selected.
    ''' </summary>
    Private Sub mnuSaveOnDesktop_Click(sender As Object, e As EventArgs) Handles mnuSaveOnDesktop.Click
        If Me.IsDisposed Then Exit Sub

        ' As in Me_MouseDown, a one-pixel-high image counts as no image, so nothing is saved.
        If Not Me.Image Is Nothing AndAlso Not Me.Image.Height = 1 Then

            Dim l_img As Image = Nothing
            Try
                ' Working on a clone lets the saved copy be disposed in Finally without affecting
                ' the image the control still shows.
                l_img = Me.Image.Clone
                Dim l_path As String = Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
                ' The separator is added only if missing, so the file always lands directly in the
                ' desktop folder.
                If Not l_path.EndsWith("\") Then l_path = l_path + "\"
                ' The current tick count as the file name gives each save a new, increasing name,
                ' so two saves do not overwrite each other.
                l_path = l_path + CStr(Now.Ticks)
                ' The extension follows the image's original encoding. For example, a JPEG loaded
                ' from a file gets .jpg; a format not listed gets no extension but is still saved
                ' in its own raw format.
                If l_img.RawFormat.Equals(Imaging.ImageFormat.Png) Then
                    l_path = l_path + ".png"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Gif) Then
                    l_path = l_path + ".gif"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Bmp) Then
                    l_path = l_path + ".bmp"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Emf) Then
                    l_path = l_path + ".emf"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Exif) Then
                    l_path = l_path + ".exif"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Icon) Then
                    l_path = l_path + ".ico"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Jpeg) Then
                    l_path = l_path + ".jpg"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Tiff) Then
                    l_path = l_path + ".tiff"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.Wmf) Then
                    l_path = l_path + ".wmf"
                ElseIf l_img.RawFormat.Equals(Imaging.ImageFormat.MemoryBmp) Then
                    ' A MemoryBmp has no file encoding of its own (for example an image made in
                    ' memory or taken from the clipboard), so it gets .png here and is encoded as
                    ' PNG on the next line.
                    l_path = l_path + ".png"
                Else
                    'Do Nothing
                End If
                ' The same MemoryBmp test picks the encoder, so the .png name and the PNG content
                ' always match; any other image is saved in the format it was loaded from.
                l_img.Save(l_path, If(l_img.RawFormat.Equals(Imaging.ImageFormat.MemoryBmp), Imaging.ImageFormat.Png, l_img.RawFormat))

                ' The /select switch makes Explorer open the desktop with the new file
                ' highlighted; the path is quoted so spaces in the folder name are handled.
                System.Diagnostics.Process.Start("explorer.exe", "/select,""" & l_path & """")
            Catch ex As Exception
                If Debugger.IsAttached Then Debugger.Break()

            Finally
                ' The clone is disposed whether the save succeeded or threw, so a failed save does
                ' not leave its bitmap undisposed.
                If l_img IsNot Nothing Then l_img.Dispose()
            End Try

        End If
    End Sub

End Class
