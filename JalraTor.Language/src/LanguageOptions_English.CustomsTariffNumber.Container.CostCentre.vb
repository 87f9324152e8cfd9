' Supplies this class's overrides of the LanguageOptions caption and message properties for four
' record kinds: comments, containers, cost centres and customs tariff numbers. Every property
' passes straight through to an underscore-prefixed backing field. The getter returns the field
' and the setter overwrites it, with no validation, trimming or change notification, so Nothing or
' an empty string is stored and returned unchanged. The attributes matter only to design-time
' tooling such as a PropertyGrid. Category groups the entries by record kind, Description supplies
' the German help text shown to whoever edits the values, and
' DesignerSerializationVisibility.Content asks the designer serializer to write out the value's
' contents. Buttons are typed TextType, labels, text fields and list views Text, and list-view
' columns and messages plain String, so callers must assign the matching type.
#Region "Language Options - English"

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Common properties"

#Region "Comment"

#Region "Comment - Killed"

    ''' <summary>
    ''' A PropertyGrid groups entries by the exact Category string, so both Comment messages appear
    ''' under one heading only while they carry the same "Comment" spelling. The same holds for
    ''' "Container", "CostCentre" and "CustomsTariffNumber" below. The &amp; vbCrLf &amp; joins two
    ''' literals into one attribute argument, so the help pane shows the purpose on one line and the
    ''' placeholder list on the next.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Bereits Gelöscht' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Comment_Killed As String
        Get
            ' No fallback or default text is applied here, so a caller receives Nothing or an
            ' empty string exactly as it was stored and must handle that itself.
            Return _msg_Comment_Killed
        End Get
        Set(ByVal value As String)
            ' The new text replaces the old one outright. Nothing checks that it contains the
            ' #Zeit# or #Benutzer# placeholders named in the Description, so a message without
            ' them is accepted silently.
            _msg_Comment_Killed = value
        End Set
    End Property

#End Region

#Region "Comment - Double-Record"

    ''' <summary>
    ''' Unlike the Killed message above, this help text lists only the #return# placeholder. Editors
    ''' of the duplicate-record text are therefore not pointed at #Zeit# or #Benutzer#.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Bereits Vorhanden' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Comment_DoubleRecord As String
        Get
            ' Same plain pass-through as the Killed message: whatever was last assigned is
            ' returned as is.
            Return _msg_Comment_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is accepted and stored, because there is no guard on the value.
            _msg_Comment_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#Region "Container"

#Region "Container - Button"

    ''' <summary>
    ''' Only the button captions in this class are typed TextType rather than Text. A value built
    ''' for a label cannot be assigned here unless the two types convert, so the type must match the
    ''' base declaration being overridden.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Container' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Container As TextType
        Get
            ' Hands back the stored object itself, so a caller that changes its members changes
            ' what every later reader of this property sees.
            Return _btn_Container
        End Get
        Set(ByVal value As TextType)
            ' Replacing the object here does not reach any control that already copied the
            ' previous caption; such controls would need to read the property again.
            _btn_Container = value
        End Set
    End Property

#End Region

#Region "Container - Label"

    ''' <summary>
    ''' Label captions are typed Text. With DesignerSerializationVisibility.Content, a designer
    ''' serializes the object's own members instead of assigning a new instance to the property.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Headline As Text
        Get
            ' Returns the shared object held in the backing field, not a copy.
            Return _lbl_Container_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the reference as given; no copy is taken, so later edits through the caller's
            ' reference show up here.
            _lbl_Container_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register and Search headline properties carry identical Description text, so the help
    ''' pane alone does not tell an editor which of the two is being edited. Only the property name
    ''' distinguishes them.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Headline_Register As Text
        Get
            ' Direct read of the backing field, with no lookup or formatting applied.
            Return _lbl_Container_Headline_Register
        End Get
        Set(ByVal value As Text)
            ' Overwrites the register headline; the search headline below is a separate field and
            ' stays unchanged.
            _lbl_Container_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as its own field so that the search headline can differ from the register headline even
    ''' though their help texts match.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Headline_Search As Text
        Get
            ' Returns the search headline exactly as last stored.
            Return _lbl_Container_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Assigning this does not affect lbl_Container_Headline_Register, because each
            ' headline has its own backing field.
            _lbl_Container_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the container name. The text field and list-view column for the same data are
    ''' separate properties further down, so changing one caption leaves the other two as they are.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Name As Text
        Get
            ' Direct field read; no trimming or defaulting happens here.
            Return _lbl_Container_Name
        End Get
        Set(ByVal value As Text)
            ' Replaces the stored label object by reference.
            _lbl_Container_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the volume label only. No unit or number format is attached by this property.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Volumen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Volume As Text
        Get
            ' Returns the stored volume label unchanged.
            Return _lbl_Container_Volume
        End Get
        Set(ByVal value As Text)
            ' Accepts any Text value, including Nothing.
            _lbl_Container_Volume = value
        End Set
    End Property

    ''' <summary>
    ''' The info label follows the same Category as the other container entries, so it is listed
    ''' with them in a PropertyGrid.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Container - Informaition' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Container_Info As Text
        Get
            ' Plain read of the info label field.
            Return _lbl_Container_Info
        End Get
        Set(ByVal value As Text)
            ' Overwrites the info label without side effects on other members.
            _lbl_Container_Info = value
        End Set
    End Property

#End Region

#Region "Container - Textfield"

    ''' <summary>
    ''' Text-field captions are typed Text like the labels but live in separate backing fields. A
    ''' label and its text field can therefore carry different objects for the same data item.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Container_Name As Text
        Get
            ' Returns the text-field caption object as stored.
            Return _txt_Container_Name
        End Get
        Set(ByVal value As Text)
            ' Replaces the name text-field caption; lbl_Container_Name is not touched.
            _txt_Container_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the volume text field; nothing here restricts what the field may contain.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Volumen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Container_Volume As Text
        Get
            ' Direct return of the volume text-field caption.
            Return _txt_Container_Volume
        End Get
        Set(ByVal value As Text)
            ' Stores the new caption by reference.
            _txt_Container_Volume = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the info text field, grouped under the "Container" category.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Container - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Container_Info As Text
        Get
            ' Returns the info text-field caption unchanged.
            Return _txt_Container_Info
        End Get
        Set(ByVal value As Text)
            ' Overwrites the info text-field caption; no other property reads this field in this
            ' class.
            _txt_Container_Info = value
        End Set
    End Property

#End Region

#Region "Container - ListView"

    ''' <summary>
    ''' The list view itself is typed Text, while its column headers below are plain String. Callers
    ''' therefore set whole objects here but bare strings for the columns.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Container - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Container As Text
        Get
            ' Returns the stored list-view object.
            Return _lsv_Container
        End Get
        Set(ByVal value As Text)
            ' Replaces the list-view object; the column header strings are kept in their own
            ' fields and do not change with it.
            _lsv_Container = value
        End Set
    End Property

    ''' <summary>
    ''' Column headers are plain String, so only the header text can be overridden here, with no
    ''' further members serialized as Content would for an object.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Container - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Container_Name As String
        Get
            ' Returns the header string, which may be Nothing if nothing was ever assigned here.
            Return _lsv_clm_Container_Name
        End Get
        Set(ByVal value As String)
            ' Any string is accepted, including an empty one, which would leave the column header
            ' blank wherever it is shown.
            _lsv_clm_Container_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the volume column; it is independent of the volume label and text-field captions
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Container - Volumen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Container_Volume As String
        Get
            ' Direct read of the column header field.
            Return _lsv_clm_Container_Volume
        End Get
        Set(ByVal value As String)
            ' Overwrites the column header string.
            _lsv_clm_Container_Volume = value
        End Set
    End Property

#End Region

#Region "Container - Message"

    ''' <summary>
    ''' Messages are plain String. The Description documents #return# as the only placeholder for
    ''' the delete message, so any line break has to be written with it.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Container - Löschen' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Container_Delete As String
        Get
            ' Returns the raw message with the placeholders still unreplaced; this property does
            ' no substitution.
            Return _msg_Container_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the message verbatim, and a misspelled placeholder is not detected here.
            _msg_Container_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The help text for the container Killed message lists the same three placeholders, #return#,
    ''' #Zeit# and #Benutzer#, as the Comment Killed message, so both texts can be written to one
    ''' pattern.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Container - Bereits Gelöscht' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Container_Killed As String
        Get
            ' Returns the stored template without filling in a time or user.
            Return _msg_Container_Killed
        End Get
        Set(ByVal value As String)
            ' Replaces the template; the other container messages keep their own fields.
            _msg_Container_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The duplicate-record message again lists only #return# as a placeholder.
    ''' </summary>
    <System.ComponentModel.Category("Container")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Container - Bereits Vorhanden' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Container_DoubleRecord As String
        Get
            ' Plain read of the duplicate-record template.
            Return _msg_Container_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Overwrites the template without validation.
            _msg_Container_DoubleRecord = value
        End Set
    End Property


#End Region

#End Region

#Region "CostCentre"

#Region "Cost Centre - Button"

    ''' <summary>
    ''' Cost-centre entries mirror the container layout but have no volume or info items. This block
    ''' instead adds a Selection headline label, which has no container counterpart.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kostenstelle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_CostCentre As TextType
        Get
            ' Returns the stored button caption object.
            Return _btn_CostCentre
        End Get
        Set(ByVal value As TextType)
            ' Replaces the cost-centre button caption by reference.
            _btn_CostCentre = value
        End Set
    End Property

#End Region

#Region "Cost Centre - Label"

    ''' <summary>
    ''' Headline label for cost centres; the Category "CostCentre" has no space, unlike the region
    ''' name, and it is the Category string that a PropertyGrid shows.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CostCentre_Headline As Text
        Get
            ' Direct read of the headline field.
            Return _lbl_CostCentre_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the new headline object.
            _lbl_CostCentre_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register, Search and Selection headlines all share one Description text, so only the
    ''' property names tell the three apart.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CostCentre_Headline_Register As Text
        Get
            ' Returns the register headline unchanged.
            Return _lbl_CostCentre_Headline_Register
        End Get
        Set(ByVal value As Text)
            ' Overwrites only the register headline field.
            _lbl_CostCentre_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Search headline, kept separate so that it can differ from the register wording.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CostCentre_Headline_Search As Text
        Get
            ' Returns the search headline as stored.
            Return _lbl_CostCentre_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Does not alter the register or selection headline fields.
            _lbl_CostCentre_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Selection headline; like the other headlines it is an object typed Text.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CostCentre_Headline_Selection As Text
        Get
            ' Direct return of the selection headline.
            Return _lbl_CostCentre_Headline_Selection
        End Get
        Set(ByVal value As Text)
            ' Replaces the selection headline by reference.
            _lbl_CostCentre_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Name label for cost centres; its text field and list-view column are separate properties
    ''' below.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CostCentre_Name As Text
        Get
            ' Plain read of the name label field.
            Return _lbl_CostCentre_Name
        End Get
        Set(ByVal value As Text)
            ' Accepts any Text value, including Nothing.
            _lbl_CostCentre_Name = value
        End Set
    End Property

#End Region

#Region "Cost Centre - Textfield"

    ''' <summary>
    ''' The only cost-centre text-field caption in this class.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kostenstelle - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CostCentre_Name As Text
        Get
            ' Returns the text-field caption object.
            Return _txt_CostCentre_Name
        End Get
        Set(ByVal value As Text)
            ' Overwrites the name text-field caption; the label keeps its own value.
            _txt_CostCentre_Name = value
        End Set
    End Property

#End Region

#Region "Cost Centre - ListView"

    ''' <summary>
    ''' The list view is typed Text, while its single column header below is String.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Kostenstelle - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_CostCentre As Text
        Get
            ' Returns the stored list-view object.
            Return _lsv_CostCentre
        End Get
        Set(ByVal value As Text)
            ' Replacing this does not change the column header string.
            _lsv_CostCentre = value
        End Set
    End Property

    ''' <summary>
    ''' Header text for the name column; an empty string is stored as is.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kostenstelle - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CostCentre_Name As String
        Get
            ' Direct read of the header string.
            Return _lsv_clm_CostCentre_Name
        End Get
        Set(ByVal value As String)
            ' Overwrites the header string without checks.
            _lsv_clm_CostCentre_Name = value
        End Set
    End Property

#End Region

#Region "Cost Centre - Message"

    ''' <summary>
    ''' The delete message uses #return# as its only documented placeholder.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kostenstelle - Löschen' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CostCentre_Delete As String
        Get
            ' Returns the unexpanded template.
            Return _msg_CostCentre_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the template verbatim.
            _msg_CostCentre_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Killed template documents #Zeit# for the deletion date and time and #Benutzer# for the
    ''' deleting user, alongside #return#.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Gelöscht' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CostCentre_Killed As String
        Get
            ' Returns the template with its placeholders intact; substitution is left to the
            ' caller.
            Return _msg_CostCentre_Killed
        End Get
        Set(ByVal value As String)
            ' Accepts text with or without the placeholders, so their presence is not enforced.
            _msg_CostCentre_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The duplicate-record template documents only #return#.
    ''' </summary>
    <System.ComponentModel.Category("CostCentre")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Vorhanden' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CostCentre_DoubleRecord As String
        Get
            ' Plain read of the duplicate-record template.
            Return _msg_CostCentre_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Overwrites the template.
            _msg_CostCentre_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#Region "Customs Tariff Number"

#Region "Customs Tariff Number - Button"

    ''' <summary>
    ''' Customs tariff numbers have the largest block: five headline labels, including an Interface
    ''' headline with no counterpart in the other kinds, plus matchcode, description and stock-info
    ''' items in labels, text fields and columns.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zolltarifnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_CustomsTariffNumber As TextType
        Get
            ' Returns the button caption object.
            Return _btn_CustomsTariffNumber
        End Get
        Set(ByVal value As TextType)
            ' Replaces the button caption by reference.
            _btn_CustomsTariffNumber = value
        End Set
    End Property

#End Region

#Region "Customs Tariff Number - Label"

    ''' <summary>
    ''' Main headline label for customs tariff numbers.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Headline As Text
        Get
            ' Direct read of the headline field.
            Return _lbl_CustomsTariffNumber_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the new headline object.
            _lbl_CustomsTariffNumber_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Register, Search, Selection and Interface headlines all reuse one Description, so an editor
    ''' has to go by the property name to tell them apart.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Headline_Register As Text
        Get
            ' Returns the register headline.
            Return _lbl_CustomsTariffNumber_Headline_Register
        End Get
        Set(ByVal value As Text)
            ' Overwrites only the register headline field.
            _lbl_CustomsTariffNumber_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Search headline, held separately from the register headline.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Headline_Search As Text
        Get
            ' Returns the search headline as stored.
            Return _lbl_CustomsTariffNumber_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Leaves the other headline fields unchanged.
            _lbl_CustomsTariffNumber_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Selection headline, typed Text like its siblings.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Headline_Selection As Text
        Get
            ' Direct return of the selection headline.
            Return _lbl_CustomsTariffNumber_Headline_Selection
        End Get
        Set(ByVal value As Text)
            ' Replaces the selection headline by reference.
            _lbl_CustomsTariffNumber_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' The Interface headline pairs with lbl_CustomsTariffNumber_Interface_FileInfo further down.
    ''' Both carry "Interface" in their names, unlike the other customs-tariff labels.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Headline_Interface As Text
        Get
            ' Returns the interface headline unchanged.
            Return _lbl_CustomsTariffNumber_Headline_Interface
        End Get
        Set(ByVal value As Text)
            ' Overwrites the interface headline.
            _lbl_CustomsTariffNumber_Headline_Interface = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode label; the matching text field and list-view column are separate properties, so
    ''' each caption can be set on its own.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Matchcode As Text
        Get
            ' Plain read of the matchcode label.
            Return _lbl_CustomsTariffNumber_Matchcode
        End Get
        Set(ByVal value As Text)
            ' Stores the new matchcode label object.
            _lbl_CustomsTariffNumber_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Description label caption, independent of the description text-field caption and column
    ''' header.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Description As Text
        Get
            ' Returns the description label as stored.
            Return _lbl_CustomsTariffNumber_Description
        End Get
        Set(ByVal value As Text)
            ' Accepts any Text value, including Nothing.
            _lbl_CustomsTariffNumber_Description = value
        End Set
    End Property


    ''' <summary>
    ''' Stock-info label; stock info appears as a label, a text field and a list-view column in this
    ''' class.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Mengen-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_StockInfo As Text
        Get
            ' Direct read of the stock-info label field.
            Return _lbl_CustomsTariffNumber_StockInfo
        End Get
        Set(ByVal value As Text)
            ' Overwrites the stock-info label.
            _lbl_CustomsTariffNumber_StockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' File-info label for the interface; it has no matching text field or list-view column in this
    ''' class.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - File-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CustomsTariffNumber_Interface_FileInfo As Text
        Get
            ' Returns the file-info label unchanged.
            Return _lbl_CustomsTariffNumber_Interface_FileInfo
        End Get
        Set(ByVal value As Text)
            ' Replaces the file-info label by reference.
            _lbl_CustomsTariffNumber_Interface_FileInfo = value
        End Set
    End Property

#End Region

#Region "Customs Tariff Number - Textfield"

    ''' <summary>
    ''' Matchcode text-field caption, held apart from lbl_CustomsTariffNumber_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CustomsTariffNumber_Matchcode As Text
        Get
            ' Returns the text-field caption object.
            Return _txt_CustomsTariffNumber_Matchcode
        End Get
        Set(ByVal value As Text)
            ' Overwrites the matchcode text-field caption only.
            _txt_CustomsTariffNumber_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption object for the description text field.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CustomsTariffNumber_Description As Text
        Get
            ' Direct read of the description text-field caption.
            Return _txt_CustomsTariffNumber_Description
        End Get
        Set(ByVal value As Text)
            ' Stores the new caption without validation.
            _txt_CustomsTariffNumber_Description = value
        End Set
    End Property


    ''' <summary>
    ''' Caption object for the stock-info text field, the third stock-info entry alongside the label
    ''' and the column.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Mengen-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CustomsTariffNumber_StockInfo As Text
        Get
            ' Returns the stock-info text-field caption.
            Return _txt_CustomsTariffNumber_StockInfo
        End Get
        Set(ByVal value As Text)
            ' Overwrites the stock-info text-field caption.
            _txt_CustomsTariffNumber_StockInfo = value
        End Set
    End Property

#End Region

#Region "Customs Tariff Number - ListView"

    ''' <summary>
    ''' The list view is typed Text; its three column headers below are plain String.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Zolltarifnummer - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_CustomsTariffNumber As Text
        Get
            ' Returns the list-view object as stored.
            Return _lsv_CustomsTariffNumber
        End Get
        Set(ByVal value As Text)
            ' Replacing this leaves the column header strings untouched.
            _lsv_CustomsTariffNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Header string for the matchcode column.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CustomsTariffNumber_Matchcode As String
        Get
            ' Direct read of the header string.
            Return _lsv_clm_CustomsTariffNumber_Matchcode
        End Get
        Set(ByVal value As String)
            ' An empty string is stored as is and would leave the header blank wherever it is
            ' shown.
            _lsv_clm_CustomsTariffNumber_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Header string for the description column.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Beschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CustomsTariffNumber_Description As String
        Get
            ' Returns the header as last assigned.
            Return _lsv_clm_CustomsTariffNumber_Description
        End Get
        Set(ByVal value As String)
            ' Overwrites the header without checks.
            _lsv_clm_CustomsTariffNumber_Description = value
        End Set
    End Property


    ''' <summary>
    ''' Header string for the stock-info column.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Zolltarifnummer - Mengen-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CustomsTariffNumber_StockInfo As String
        Get
            ' Plain read of the stock-info header.
            Return _lsv_clm_CustomsTariffNumber_StockInfo
        End Get
        Set(ByVal value As String)
            ' Stores the new header string.
            _lsv_clm_CustomsTariffNumber_StockInfo = value
        End Set
    End Property

#End Region

#Region "Customs Tariff Number - Message"

    ''' <summary>
    ''' The delete template documents #return# as its only placeholder.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Löschen' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CustomsTariffNumber_Delete As String
        Get
            ' Returns the template unexpanded.
            Return _msg_CustomsTariffNumber_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the template verbatim.
            _msg_CustomsTariffNumber_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Killed template documents #return#, #Zeit# and #Benutzer#, the same set as the Killed
    ''' messages for comments, containers and cost centres.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Bereits Gelöscht' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CustomsTariffNumber_Killed As String
        Get
            ' Returns the template with its placeholders intact.
            Return _msg_CustomsTariffNumber_Killed
        End Get
        Set(ByVal value As String)
            ' Presence of the placeholders is not enforced on assignment.
            _msg_CustomsTariffNumber_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The duplicate-record template documents only #return#, which completes the same delete,
    ''' Killed and duplicate trio that containers and cost centres carry.
    ''' </summary>
    <System.ComponentModel.Category("CustomsTariffNumber")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zolltarifnummer - Bereits Vorhanden' ein." & vbCrLf &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CustomsTariffNumber_DoubleRecord As String
        Get
            ' Plain read of the duplicate-record template.
            Return _msg_CustomsTariffNumber_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Overwrites the template; this is the last override in the class.
            _msg_CustomsTariffNumber_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class

#End Region
