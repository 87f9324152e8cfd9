' Holds the captions and messages for the KanBan board, status, work-step and currency screens,
' plus one means-of-production message, as part of the LanguageOptions class that implements
' iLanguage_KanBan. Every entry is an Overridable property over a backing field. Each carries
' Category, Description and DesignerSerializationVisibility attributes, which decide how a
' property grid groups it, what help text it shows and how the designer writes it into code.
' Buttons are typed TextType. Labels, text fields, check boxes and the status list view are typed
' Text. List-view column headers and messages are plain strings. The accessors only store and
' return values; no placeholder replacement, validation or change notification happens anywhere
' here.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' This property sits outside the regions, but its Category still places it under
    ''' MeansOfProduction in a categorized property grid, beside any other member of the class with
    ''' that category. The Description joins two constants with vbCrLf. That is still a constant
    ''' expression, so it is allowed in an attribute, and the help text shows on two lines.
    ''' </summary>
    <ComponentModel.Category("MeansOfProduction")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Produktionsmittel - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MeansOfProduction_DoubleRecord As String
        Get
            ' Returns the message exactly as stored. The getter does not replace #return#, so the
            ' token reaches the caller unchanged and any line break has to be produced where the
            ' text is displayed.
            Return _msg_MeansOfProduction_DoubleRecord
        End Get
        Set(value As String)
            ' Stores the value as given, with no trimming and no Nothing check. An empty string or
            ' Nothing is kept and handed back by the getter.
            _msg_MeansOfProduction_DoubleRecord = value
        End Set
    End Property

#Region "KanBan-Board"

    ''' <summary>
    ''' Each button caption in this file is typed TextType rather than Text, so a new button entry
    ''' should use TextType to match its siblings. DesignerSerializationVisibility.Content tells the
    ''' designer's code generator to write out the members of the assigned object instead of one
    ''' assignment of the object itself.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'KanBan-Board' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_KanBanBoard As TextType
        Get
            Return _btn_KanBanBoard
        End Get
        Set(value As TextType)
            ' Assigning replaces whatever TextType was held before. No event is raised, so
            ' anything that read the caption earlier is not told about the change.
            _btn_KanBanBoard = value
        End Set
    End Property

    ''' <summary>
    ''' Labels use the Text type. Because the property is Overridable, a derived language class can
    ''' change just this caption's getter or setter without touching the backing field.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Board - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_KanBanBoard_Headline As Text
        Get
            Return _lbl_KanBanBoard_Headline
        End Get
        Set(value As Text)
            ' The setter only assigns, so the headline has no fallback: if it is never set, the
            ' getter returns whatever the backing field was initialised with.
            _lbl_KanBanBoard_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Headline, Headline_Register and Headline_Search captions are three separate fields.
    ''' Setting one leaves the others as they were, so each must be filled on its own.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Board - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_KanBanBoard_Headline_Register As Text
        Get
            Return _lbl_KanBanBoard_Headline_Register
        End Get
        Set(value As Text)
            _lbl_KanBanBoard_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Entries are grouped only when their Category strings match exactly. A typo in "KanBanBoard"
    ''' would move this property into a group of its own in the grid.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der KanBan-Board' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_KanBanBoard_Headline_Search As Text
        Get
            Return _lbl_KanBanBoard_Headline_Search
        End Get
        Set(value As Text)
            _lbl_KanBanBoard_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode appears as a label (lbl_), an input field (txt_) and a list-view column
    ''' (lsv_clm_). These share no storage, so a changed wording must be entered in each of them.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Board - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_KanBanBoard_Matchcode As Text
        Get
            Return _lbl_KanBanBoard_Matchcode
        End Get
        Set(value As Text)
            _lbl_KanBanBoard_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Info caption follows the same pattern as Matchcode: a label here, a text field in
    ''' txt_KanBanBoard_Info, and a column header in lsv_clm_KanBanBoard_Info.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Board - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_KanBanBoard_Info As Text
        Get
            Return _lbl_KanBanBoard_Info
        End Get
        Set(value As Text)
            _lbl_KanBanBoard_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The text-field caption is typed Text like the labels, not String like the column header for
    ''' the same Matchcode value.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Board - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_KanBanBoard_Matchcode As Text
        Get
            Return _txt_KanBanBoard_Matchcode
        End Get
        Set(value As Text)
            _txt_KanBanBoard_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Changing this text-field caption does not affect lbl_KanBanBoard_Info or
    ''' lsv_clm_KanBanBoard_Info, even though all three refer to the same Info value.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Board - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_KanBanBoard_Info As Text
        Get
            Return _txt_KanBanBoard_Info
        End Get
        Set(value As Text)
            _txt_KanBanBoard_Info = value
        End Set
    End Property

    ''' <summary>
    ''' List-view column headers are plain String values, not Text, so they hold only the caption
    ''' itself.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Board - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_KanBanBoard_Matchcode As String
        Get
            Return _lsv_clm_KanBanBoard_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_KanBanBoard_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Second KanBan column header. Together with the Matchcode header, it gives the KanBan list
    ''' its two captioned columns.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Board - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_KanBanBoard_Info As String
        Get
            Return _lsv_clm_KanBanBoard_Info
        End Get
        Set(value As String)
            _lsv_clm_KanBanBoard_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The Delete message's Description mentions only the #return# placeholder. The Killed message
    ''' below also lists #Zeit# and #Benutzer#.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Board - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_KanBanBoard_Delete As String
        Get
            ' Returns the raw template; any #return# markers in it are still present.
            Return _msg_KanBanBoard_Delete
        End Get
        Set(value As String)
            _msg_KanBanBoard_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description, the text may contain #return# for a line break, #Zeit# for the deletion
    ''' date and time, and #Benutzer# for the user who deleted the record. For example, the stored
    ''' value "Deleted #Zeit##return#by #Benutzer#" is kept exactly so; filling in the tokens
    ''' happens wherever the message is shown.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Board - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_KanBanBoard_Killed As String
        Get
            ' The getter hands back the template with #Zeit# and #Benutzer# unresolved, so the
            ' caller must supply the actual time and user.
            Return _msg_KanBanBoard_Killed
        End Get
        Set(value As String)
            _msg_KanBanBoard_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The DoubleRecord message uses only #return#, the same as msg_MeansOfProduction_DoubleRecord
    ''' at the top of this file.
    ''' </summary>
    <ComponentModel.Category("KanBanBoard")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Board - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_KanBanBoard_DoubleRecord As String
        Get
            Return _msg_KanBanBoard_DoubleRecord
        End Get
        Set(value As String)
            ' Any string is accepted, including one with no #return# at all, which then shows as a
            ' single line.
            _msg_KanBanBoard_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Status"

    ''' <summary>
    ''' The Status region repeats the KanBan pattern but differs in its set of members: it adds
    ''' Headline_Selection and the lsv_Status list-view caption, and it has no Info label, text
    ''' field or column.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Status' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Status As TextType
        Get
            Return _btn_Status
        End Get
        Set(value As TextType)
            ' Like the other button setters, this replaces the TextType as a whole.
            _btn_Status = value
        End Set
    End Property

    ''' <summary>
    ''' This headline label is typed Text and grouped under the Status category.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Status - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Status_Headline As Text
        Get
            Return _lbl_Status_Headline
        End Get
        Set(value As Text)
            _lbl_Status_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This Register headline is kept apart from the Search and Selection headlines below; each of
    ''' the three has its own backing field.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Status - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Status_Headline_Register As Text
        Get
            Return _lbl_Status_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Status_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' This is a separate Search headline field. Its Category keeps it grouped with the other
    ''' Status captions.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Status - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Status_Headline_Search As Text
        Get
            Return _lbl_Status_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Status_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' A Selection headline exists only for Status and Currency in this file; the KanBan and
    ''' WorkSteps regions have no such entry.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Status - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Status_Headline_Selection As Text
        Get
            Return _lbl_Status_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Status_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' The Description presents this Matchcode label to the editor as the status name.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Status - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Status_Matchcode As Text
        Get
            Return _lbl_Status_Matchcode
        End Get
        Set(value As Text)
            _lbl_Status_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the input-field caption for the same name shown by lbl_Status_Matchcode and the
    ''' Matchcode column.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Status - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Status_Matchcode As Text
        Get
            Return _txt_Status_Matchcode
        End Get
        Set(value As Text)
            _txt_Status_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' lsv_Status is the only list-view entry typed Text rather than String; the lsv_clm_ column
    ''' headers are all strings.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Status - Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Status As Text
        Get
            Return _lsv_Status
        End Get
        Set(value As Text)
            _lsv_Status = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only column header in the Status region, which matches the region having no Info
    ''' fields.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Status - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Status_Matchcode As String
        Get
            Return _lsv_clm_Status_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Status_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Status delete message is stored apart from the KanBan and WorkSteps delete messages, so
    ''' each screen's wording can differ.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Status - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Status_Delete As String
        Get
            Return _msg_Status_Delete
        End Get
        Set(value As String)
            _msg_Status_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Description lists the same three placeholders as the other Killed messages: #return#,
    ''' #Zeit# and #Benutzer#.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Status - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Status_Killed As String
        Get
            Return _msg_Status_Killed
        End Get
        Set(value As String)
            _msg_Status_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Status duplicate-record message; it advertises only #return#.
    ''' </summary>
    <ComponentModel.Category("Status")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Status - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Status_DoubleRecord As String
        Get
            Return _msg_Status_DoubleRecord
        End Get
        Set(value As String)
            _msg_Status_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "WorkSteps"

    ''' <summary>
    ''' The WorkSteps region has the most entries in this file. On top of the KanBan pattern, it
    ''' adds a ShowType label, two check boxes and two matching column headers.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Arbeitsschritte' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_WorkSteps As TextType
        Get
            Return _btn_WorkSteps
        End Get
        Set(value As TextType)
            ' The stored TextType is returned unchanged by the getter. No copy or check is made
            ' here.
            _btn_WorkSteps = value
        End Set
    End Property

    ''' <summary>
    ''' The work-steps headline label, typed Text.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Arbeitsschritte - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_Headline As Text
        Get
            Return _lbl_WorkSteps_Headline
        End Get
        Set(value As Text)
            _lbl_WorkSteps_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register headline for the work-steps list. It is independent of the Search headline below.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Arbeitsschritte - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_Headline_Register As Text
        Get
            Return _lbl_WorkSteps_Headline_Register
        End Get
        Set(value As Text)
            _lbl_WorkSteps_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Search headline for work steps. Like its KanBan counterpart, it has no Selection sibling.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Arbeitsschritte' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_Headline_Search As Text
        Get
            Return _lbl_WorkSteps_Headline_Search
        End Get
        Set(value As Text)
            _lbl_WorkSteps_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode label for work steps. The matching text-field caption and column header are
    ''' separate entries.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Arbeitsschritte - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_Matchcode As Text
        Get
            Return _lbl_WorkSteps_Matchcode
        End Get
        Set(value As Text)
            _lbl_WorkSteps_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Info label for work steps. It is paired with txt_WorkSteps_Info and lsv_clm_WorkSteps_Info.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Arbeitsschritte - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_Info As Text
        Get
            Return _lbl_WorkSteps_Info
        End Get
        Set(value As Text)
            _lbl_WorkSteps_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The ShowType label captions the group holding the two check boxes
    ''' chk_WorkSteps_ShowType_Production and chk_WorkSteps_ShowType_KanBan.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Arbeitsschritte - Anzeige unter' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkSteps_ShowType As Text
        Get
            Return _lbl_WorkSteps_ShowType
        End Get
        Set(value As Text)
            _lbl_WorkSteps_ShowType = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption for the work-step Matchcode.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Arbeitsschritte - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkSteps_Matchcode As Text
        Get
            Return _txt_WorkSteps_Matchcode
        End Get
        Set(value As Text)
            _txt_WorkSteps_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption for the work-step Info value.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Arbeitsschritte - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_WorkSteps_Info As Text
        Get
            Return _txt_WorkSteps_Info
        End Get
        Set(value As Text)
            _txt_WorkSteps_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Check-box captions use the Text type, the same as labels. This one is the Production option
    ''' of the ShowType group.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Arbeitsschritte - Anzeige unter - Produktion' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_WorkSteps_ShowType_Production As Text
        Get
            Return _chk_WorkSteps_ShowType_Production
        End Get
        Set(value As Text)
            _chk_WorkSteps_ShowType_Production = value
        End Set
    End Property

    ''' <summary>
    ''' This is the KanBan option of the ShowType group. Its caption is stored independently of the
    ''' Production check box.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Arbeitsschritte - Anzeige unter - KanBan' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_WorkSteps_ShowType_KanBan As Text
        Get
            Return _chk_WorkSteps_ShowType_KanBan
        End Get
        Set(value As Text)
            _chk_WorkSteps_ShowType_KanBan = value
        End Set
    End Property

    ''' <summary>
    ''' Column headers for work steps are strings. There are four of them: Matchcode, Info, and the
    ''' two ShowType columns.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Arbeitsschritte - Matchcode' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_WorkSteps_Matchcode As String
        Get
            Return _lsv_clm_WorkSteps_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_WorkSteps_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Info column header, kept separate from the Info label and text-field captions.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Arbeitsschritte - Info' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_WorkSteps_Info As String
        Get
            Return _lsv_clm_WorkSteps_Info
        End Get
        Set(value As String)
            _lsv_clm_WorkSteps_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This column header corresponds to the Production check box, but setting it does not change
    ''' chk_WorkSteps_ShowType_Production.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Arbeitsschritte - Anzeige in Produktion' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_WorkSteps_ShowType_Production As String
        Get
            Return _lsv_clm_WorkSteps_ShowType_Production
        End Get
        Set(value As String)
            _lsv_clm_WorkSteps_ShowType_Production = value
        End Set
    End Property

    ''' <summary>
    ''' Column header matching the KanBan check box. Like every column header here, it is a plain
    ''' string.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Arbeitsschritte - Anzeige in KanBan' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_WorkSteps_ShowType_KanBan As String
        Get
            Return _lsv_clm_WorkSteps_ShowType_KanBan
        End Get
        Set(value As String)
            _lsv_clm_WorkSteps_ShowType_KanBan = value
        End Set
    End Property

    ''' <summary>
    ''' The work-step delete message advertises only the #return# placeholder.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Arbeitsschritte - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_WorkSteps_Delete As String
        Get
            Return _msg_WorkSteps_Delete
        End Get
        Set(value As String)
            _msg_WorkSteps_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Killed template for work steps. #Zeit# and #Benutzer# are stored unresolved, the same as
    ''' in the KanBan and Status variants.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Arbeitsschritte - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_WorkSteps_Killed As String
        Get
            Return _msg_WorkSteps_Killed
        End Get
        Set(value As String)
            _msg_WorkSteps_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for work steps. It is stored as entered, with #return# kept
    ''' literally.
    ''' </summary>
    <ComponentModel.Category("WorkSteps")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Arbeitsschritte - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_WorkSteps_DoubleRecord As String
        Get
            Return _msg_WorkSteps_DoubleRecord
        End Get
        Set(value As String)
            _msg_WorkSteps_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Currency"

    ''' <summary>
    ''' The Currency region in this file holds only the button and headline captions plus
    ''' lbl_Currency_Name; it has no messages or column headers here.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Währung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Currency As TextType
        Get
            Return _btn_Currency
        End Get
        Set(value As TextType)
            _btn_Currency = value
        End Set
    End Property

    ''' <summary>
    ''' Currency headline label, typed Text.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Headline As Text
        Get
            Return _lbl_Currency_Headline
        End Get
        Set(value As Text)
            _lbl_Currency_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register headline for currencies. It is one of three headline variants, each with its own
    ''' field.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Headline_Register As Text
        Get
            Return _lbl_Currency_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Currency_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Search headline for currencies, kept separate from the Register and Selection headlines.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Headline_Search As Text
        Get
            Return _lbl_Currency_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Currency_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Selection headline for currencies. Along with lbl_Status_Headline_Selection, it is one of
    ''' the two Selection headlines in this file.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Headline_Selection As Text
        Get
            Return _lbl_Currency_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Currency_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' The last entry in the file: the label caption for a currency's name. Like every other
    ''' property, it stores and returns its Text without any processing.
    ''' </summary>
    <ComponentModel.Category("Currency")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Bezeichnung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Name As Text
        Get
            Return _lbl_Currency_Name
        End Get
        Set(value As Text)
            _lbl_Currency_Name = value
        End Set
    End Property

#End Region

End Class
