Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Urlaub"

#Region "Sondertag"
#Region "Labels"

    ''' <summary>
    ''' Hier  geben Sie die Beschriftung des Labels für 'Sondertag - Sondertag-Gruppe' ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag - Sondertag-Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Holiday_HolidayGroup As Text
        Get
            ' The stored reference is handed out directly. Text is a reference type (the Is
            ' Nothing test in the setter requires that), so a caller that changes the returned
            ' object changes the instance held by this class. An override of this property
            ' skips the Nothing guard below unless it repeats it.
            Return _lbl_Holiday_HolidayGroup
        End Get
        Set(value As Text)
            ' Nothing is ignored here, so the current Text instance stays in place. The
            ' property is marked DesignerSerializationVisibility.Content, and designer code
            ' for such a property writes into the members of the object the getter returns
            ' rather than assigning a new object. That means the getter must keep handing back
            ' an instance, and this guard stops a Nothing from replacing it.
            If value Is Nothing Then Return
            _lbl_Holiday_HolidayGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag - Farbe' ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag - Farbe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Holiday_Color As Text
        Get
            Return _lbl_Holiday_Color
        End Get
        Set(value As Text)
            ' The Nothing guard works as in lbl_Holiday_HolidayGroup: a null assignment is
            ' dropped and the existing Text object is kept for Content serialization.
            If value Is Nothing Then Return
            _lbl_Holiday_Color = value
        End Set
    End Property

#End Region

#Region "Textboxes"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag' ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Holiday_Name As Text
        Get
            Return _txt_Holiday_Name
        End Get
        Set(value As Text)
            ' Nothing is dropped, as with the Holiday labels, so the designer always finds an
            ' instance to write into.
            If value Is Nothing Then Return
            _txt_Holiday_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag - gültig von' ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag - gültig von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Holiday_PeriodFrom As Text
        Get
            Return _txt_Holiday_PeriodFrom
        End Get
        Set(value As Text)
            ' Nothing is ignored; the previously stored Text stays. The same rule applies to
            ' the matching PeriodTill text box.
            If value Is Nothing Then Return
            _txt_Holiday_PeriodFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag - gültig bis' ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag - gültig bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_Holiday_PeriodTill As Text
        Get
            Return _txt_Holiday_PeriodTill
        End Get
        Set(value As Text)
            ' Nothing is ignored; the previously stored Text stays. The same rule applies to
            ' the matching PeriodFrom text box.
            If value Is Nothing Then Return
            _txt_Holiday_PeriodTill = value
        End Set
    End Property
#End Region

#Region "ListView - Columns"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Sondertag-Telefonie - Auflistung' ein.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Sondertag-Telefonie - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_Telephony_SpecialDay As Text
        Get
            Return _lsv_Telephony_SpecialDay
        End Get
        Set(value As Text)
            ' This setter has no Nothing check, unlike the Holiday labels and text boxes, so
            ' Nothing is stored and later returned by the getter as is.
            _lsv_Telephony_SpecialDay = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag' ein.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_Telephony_SpecialDay_Matchcode As String
        Get
            Return _lsv_itm_Telephony_SpecialDay_Matchcode
        End Get
        Set(value As String)
            ' This is a plain String rather than a Text object, so each set replaces the whole
            ' caption. Nothing is accepted and returned as is.
            _lsv_itm_Telephony_SpecialDay_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag - gültig ab' ein.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag - gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_Telephony_SpecialDay_PeriodFrom As String
        Get
            Return _lsv_itm_Telephony_SpecialDay_PeriodFrom
        End Get
        Set(value As String)
            ' The whole string is replaced on each set; there is no check on Nothing.
            _lsv_itm_Telephony_SpecialDay_PeriodFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag - gültig bis' ein.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Telefonie - Sondertag - gültig bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_Telephony_SpecialDay_PeriodTill As String
        Get
            Return _lsv_itm_Telephony_SpecialDay_PeriodTill
        End Get
        Set(value As String)
            ' The whole string is replaced on each set; there is no check on Nothing.
            _lsv_itm_Telephony_SpecialDay_PeriodTill = value
        End Set
    End Property

#Region "Language_Message"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für das Löschen von Sondertage ein.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Nachricht für das Löschen von Sondertage ein.")>
    Public Overridable Property Message_HolidayDelete As String
        Get
            ' The Message_ properties carry no DesignerSerializationVisibility attribute. The
            ' designer therefore serializes them with its default behaviour, as a plain
            ' assignment of the whole string, and shows them under the Holiday category of the
            ' property grid.
            Return Message_HolidayDelete_Private
        End Get
        Set(value As String)
            ' Any string, Nothing included, is stored unchecked, and the getter returns it
            ' unchanged.
            Message_HolidayDelete_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde.<br/>
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbNewLine _
& "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overridable Property Message_HolidayRecordKilled As String
        Get
            ' The message comes back verbatim, and no placeholder is replaced in this
            ' property. #return#, #Zeit# and #Benutzer# stay as literal tokens, so a reworded
            ' text must spell them exactly as listed in the summary for any later replacement
            ' to find them.
            Return Message_HolidayRecordKilled_Private
        End Get
        Set(value As String)
            Message_HolidayRecordKilled_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht ein, dass die Sondertag bereits im System vorhanden ist.
    ''' </summary>
    <Category("Holiday")>
    <Description("Hier geben Sie die Nachricht ein, dass die Sondertag bereits im System vorhanden ist.")>
    Public Overridable Property Message_HolidayDoubleRecord As String
        Get
            Return Message_HolidayDoubleRecord_Private
        End Get
        Set(value As String)
            ' The duplicate-record message is stored unchecked. Nothing is kept as Nothing.
            Message_HolidayDoubleRecord_Private = value
        End Set
    End Property

#Region "KanBan - Language - Context-Menu"

#Region "Sondertag - Bearbeiten"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Popup-Menü 'Sondertag - bearbeiten' an.
    ''' </summary>
    <Category("ContextMenu")>
    <Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Sondertag - bearbeiten' an.")>
    Public Overridable Property ContextMenuHolidayEdit_1Normal As String
        Get
            Return ContextMenuHolidayEdit_1Normal_Private
        End Get
        Set(value As String)
            ' This setter sets only the menu caption. The tooltip for the same entry is the
            ' separate ContextMenuHolidayEdit_3ToolTipNormal, and changing one never touches
            ' the other.
            ContextMenuHolidayEdit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Sondertag - bearbeiten' an.
    ''' </summary>
    <Category("ContextMenu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Sondertag - bearbeiten' an.")>
    Public Overridable Property ContextMenuHolidayEdit_3ToolTipNormal As String
        Get
            Return ContextMenuHolidayEdit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This setter sets only the tooltip. The visible caption is stored separately in
            ' ContextMenuHolidayEdit_1Normal.
            ContextMenuHolidayEdit_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Sondertag - entfernen"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Popup-Menü 'Sondertag - entfernen' an.
    ''' </summary>
    <Category("ContextMenu")>
    <Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Sondertag - entfernen' an.")>
    Public Overridable Property ContextMenuHolidayRemove_1Normal As String
        Get
            Return ContextMenuHolidayRemove_1Normal_Private
        End Get
        Set(value As String)
            ' This setter sets only the caption of the remove entry. Its tooltip lives in
            ' ContextMenuHolidayRemove_3ToolTipNormal and is set on its own.
            ContextMenuHolidayRemove_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Sondertag - entfernen' an.
    ''' </summary>
    <Category("ContextMenu")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Sondertag - entfernen' an.")>
    Public Overridable Property ContextMenuHolidayRemove_3ToolTipNormal As String
        Get
            Return ContextMenuHolidayRemove_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This setter sets only the tooltip of the remove entry. The caption stays
            ' whatever ContextMenuHolidayRemove_1Normal holds.
            ContextMenuHolidayRemove_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#End Region

#End Region

#End Region

#Region "HolidayGroup"
#Region "Buttons"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Sondertag-Gruppe' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sondertag-Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_HolidayGroup As TextType
        Get
            ' The TextType value is stored as passed, with no check. The getter returns
            ' exactly what was last assigned here.
            Return _btn_HolidayGroup
        End Get
        Set(value As TextType)
            _btn_HolidayGroup = value
        End Set
    End Property

#End Region

#Region "Label"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_Headline As Text
        Get
            Return _lbl_HolidayGroup_Headline
        End Get
        Set(value As Text)
            ' This setter assigns without a Nothing check, like every HolidayGroup and Imprint
            ' property below it. A Nothing passed in here is what the getter returns
            ' afterwards.
            _lbl_HolidayGroup_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_Headline_Register As Text
        Get
            Return _lbl_HolidayGroup_Headline_Register
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_Headline_Search As Text
        Get
            Return _lbl_HolidayGroup_Headline_Search
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Matchcode' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_Matchcode As Text
        Get
            Return _lbl_HolidayGroup_Matchcode
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Sondertag-Art' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Sondertag-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_HolidayType As Text
        Get
            Return _lbl_HolidayGroup_HolidayType
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_HolidayType = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Eingabe durch Admin' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Eingabe durch Admin' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_InputAdmin As Text
        Get
            Return _lbl_HolidayGroup_InputAdmin
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_InputAdmin = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Bestätigung durch Admin' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Erfordert Bestätigung durch Admin' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_ConfirmationAdmin As Text
        Get
            Return _lbl_HolidayGroup_ConfirmationAdmin
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_ConfirmationAdmin = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Urlaubsberechnung Aktiv' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Urlaubsberechnung Aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_HolidayCalculation As Text
        Get
            Return _lbl_HolidayGroup_HolidayCalculation
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_HolidayCalculation = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbeinstellung - Überschrift' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbeinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_ColorAdjustment_Headline As Text
        Get
            Return _lbl_HolidayGroup_ColorAdjustment_Headline
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_ColorAdjustment_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Hintergrundfarbe' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Hintergrundfarbe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_BackColor As Text
        Get
            Return _lbl_HolidayGroup_BackColor
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Schriftfarbe' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Schriftfarbe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_FontColor As Text
        Get
            Return _lbl_HolidayGroup_FontColor
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_FontColor = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - Überschrift' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_ColorUsage_Headline As Text
        Get
            Return _lbl_HolidayGroup_ColorUsage_Headline
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_ColorUsage_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Termine' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Termine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_ColorUsage_Meeting As Text
        Get
            Return _lbl_HolidayGroup_ColorUsage_Meeting
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_ColorUsage_Meeting = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Auflistung' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Farbverwendung Auswahl - bei Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_HolidayGroup_ColorUsage_List As Text
        Get
            Return _lbl_HolidayGroup_ColorUsage_List
        End Get
        Set(value As Text)
            _lbl_HolidayGroup_ColorUsage_List = value
        End Set
    End Property

#End Region

#Region "Textboxes"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag-Gruppe - Matchcode' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sondertag-Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property txt_HolidayGroup_Matchcode As Text
        Get
            Return _txt_HolidayGroup_Matchcode
        End Get
        Set(value As Text)
            ' The matchcode text box Text is assigned unchecked. Nothing is stored and
            ' returned as is.
            _txt_HolidayGroup_Matchcode = value
        End Set
    End Property

#End Region

#Region "RadioButton"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Telefonie' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Telefonie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_HolidayGroup_HolidayType_Telephony As Text
        Get
            Return _rad_HolidayGroup_HolidayType_Telephony
        End Get
        Set(value As Text)
            ' This radio-button caption is assigned without a Nothing check, unlike the
            ' Holiday text boxes.
            _rad_HolidayGroup_HolidayType_Telephony = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_HolidayGroup_HolidayType_Holiday As Text
        Get
            Return _rad_HolidayGroup_HolidayType_Holiday
        End Get
        Set(value As Text)
            _rad_HolidayGroup_HolidayType_Holiday = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property rad_HolidayGroup_HolidayType_Ill As Text
        Get
            Return _rad_HolidayGroup_HolidayType_Ill
        End Get
        Set(value As Text)
            _rad_HolidayGroup_HolidayType_Ill = value
        End Set
    End Property

#End Region

#Region "ListView - Columns"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Sondertag-Gruppe - Auflistung' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Sondertag-Gruppe - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_HolidayGroup As Text
        Get
            Return _lsv_HolidayGroup
        End Get
        Set(value As Text)
            ' The list-view Text is assigned without a Nothing check. The getter returns
            ' whatever was last set, Nothing included.
            _lsv_HolidayGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Matchcode' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_HolidayGroup_Matchcode As String
        Get
            Return _lsv_clm_HolidayGroup_Matchcode
        End Get
        Set(value As String)
            ' The column header is a plain String, so every assignment replaces the entire
            ' caption, and a Nothing passed in is kept.
            _lsv_clm_HolidayGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Sondertag-Art' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sondertag-Gruppe - Sondertag-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_clm_HolidayGroup_HolidayType As String
        Get
            Return _lsv_clm_HolidayGroup_HolidayType
        End Get
        Set(value As String)
            ' The column header is a plain String; the value is stored as given, Nothing
            ' included.
            _lsv_clm_HolidayGroup_HolidayType = value
        End Set
    End Property

#Region "Items"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Telefonie' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Telefonie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_HolidayGroup_HolidayType_Cti As String
        Get
            Return _lsv_itm_HolidayGroup_HolidayType_Cti
        End Get
        Set(value As String)
            ' The item text is stored as given. The getter returns exactly this string, with
            ' no fallback when it is Nothing.
            _lsv_itm_HolidayGroup_HolidayType_Cti = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Urlaub' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_HolidayGroup_HolidayType_Holiday As String
        Get
            Return _lsv_itm_HolidayGroup_HolidayType_Holiday
        End Get
        Set(value As String)
            ' The item text is stored as given, with no fallback when it is Nothing.
            _lsv_itm_HolidayGroup_HolidayType_Holiday = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Items für 'Sondertag-Gruppe - Sondertag-Art - Krankheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lsv_itm_HolidayGroup_HolidayType_Ill As String
        Get
            Return _lsv_itm_HolidayGroup_HolidayType_Ill
        End Get
        Set(value As String)
            ' The item text is stored as given, with no fallback when it is Nothing.
            _lsv_itm_HolidayGroup_HolidayType_Ill = value
        End Set
    End Property

#End Region

#End Region

#Region "Language_Message"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Löschen' ein.<br/>
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Löschen' ein." & vbNewLine _
& "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_HolidayGroup_Delete As String
        Get
            ' The stored message is returned unchanged, so a #return# token in it is still a
            ' literal at this point.
            Return _msg_HolidayGroup_Delete
        End Get
        Set(value As String)
            _msg_HolidayGroup_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Gelöscht' ein.<br/>
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Gelöscht' ein." & vbNewLine _
& "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_HolidayGroup_Killed As String
        Get
            ' The text is returned verbatim with #return#, #Zeit# and #Benutzer# still in it.
            ' Nothing is substituted here, so the tokens must keep their exact spelling when
            ' the message is reworded.
            Return _msg_HolidayGroup_Killed
        End Get
        Set(value As String)
            _msg_HolidayGroup_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Vorhanden' ein.<br/>
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("HolidayGroup")>
    <Description("Hier geben Sie die Nachricht für 'Sondertag-Gruppe - Bereits Vorhanden' ein." & vbNewLine _
& "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property msg_HolidayGroup_DoubleRecord As String
        Get
            ' The stored message is returned unchanged, including any #return# token.
            Return _msg_HolidayGroup_DoubleRecord
        End Get
        Set(value As String)
            _msg_HolidayGroup_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region "Imprint"

#Region "Buttons"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Impressum' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Impressum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property btn_Imprint As TextType
        Get
            Return _btn_Imprint
        End Get
        Set(value As TextType)
            ' The TextType value is stored as passed, with no check, the same as
            ' btn_HolidayGroup.
            _btn_Imprint = value
        End Set
    End Property

#End Region

#Region "Label"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Headline As Text
        Get
            Return _lbl_Imprint_Headline
        End Get
        Set(value As Text)
            _lbl_Imprint_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Headline_Register As Text
        Get
            Return _lbl_Imprint_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Imprint_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Headline_Search As Text
        Get
            Return _lbl_Imprint_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Imprint_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Headline_Selection As Text
        Get
            Return _lbl_Imprint_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Imprint_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Matchcode' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Matchcode As Text
        Get
            Return _lbl_Imprint_Matchcode
        End Get
        Set(value As Text)
            _lbl_Imprint_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Impressum - Text' ein.
    ''' </summary>
    <Category("Imprint")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Impressum - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Overridable Property lbl_Imprint_Text As Text
        Get
            Return _lbl_Imprint_Text
        End Get
        Set(value As Text)
            ' The imprint text label is assigned unchecked, like the other Imprint labels. A
            ' Nothing set here is what the getter returns.
            _lbl_Imprint_Text = value
        End Set
    End Property

#End Region

#End Region

End Class
