Imports System.ComponentModel
Imports CSDatabase.CSDBII
Imports JalraTor.Language.LanguageOptions.enumLanguage
Imports JalraTor.Language.LanguageToken_KeysAndTokens

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "ContactPersonType"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ContactPersonType_Headline_Search As Text
        Get
            ' With DesignerSerializationVisibility.Content the designer writes the members of
            ' the object this getter returns rather than assigning a new object. So this
            ' getter is read whenever the designer serializes.
            Return _lbl_ContactPersonType_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Overridable, so a derived class may replace this setter. The private field below
            ' is then reached only through MyBase.
            _lbl_ContactPersonType_Headline_Search = value
        End Set
    End Property
    ''' <summary>
    ''' A separate field from the Selection headline, although both carry the same description.
    ''' Each has to be assigned on its own.
    ''' </summary>
    Private _lbl_ContactPersonType_Headline_Search As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ContactPersonType_Headline_Selection As Text
        Get
            Return _lbl_ContactPersonType_Headline_Selection
        End Get
        Set(ByVal value As Text)
            ' Setting the Search headline does not touch this one, and the reverse is also
            ' true.
            _lbl_ContactPersonType_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, like every reference-typed field in this class, until the setter
    ''' runs.
    ''' </summary>
    Private _lbl_ContactPersonType_Headline_Selection As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Matchcode' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ContactPersonType_Matchcode As Text
        Get
            Return _lbl_ContactPersonType_Matchcode
        End Get
        Set(ByVal value As Text)
            ' Stores the reference passed in, with no check for Nothing.
            _lbl_ContactPersonType_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Label caption for the matchcode. The text box caption is held apart in its own
    ''' Text-typed field further down.
    ''' </summary>
    Private _lbl_ContactPersonType_Matchcode As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Aktiviert Datensatz' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Aktiviert Datensatz' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ContactPersonType_ActiveCharacter As Text
        Get
            Return _lbl_ContactPersonType_ActiveCharacter
        End Get
        Set(ByVal value As Text)
            ' Any Text value is accepted, Nothing included.
            _lbl_ContactPersonType_ActiveCharacter = value
        End Set
    End Property
    Private _lbl_ContactPersonType_ActiveCharacter As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Partner-Art - Matchcode' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Partner-Art - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_ContactPersonType_Matchcode As Text
        Get
            Return _txt_ContactPersonType_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_ContactPersonType_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Backs the matchcode text box caption. It is independent of the label caption of the same
    ''' name.
    ''' </summary>
    Private _txt_ContactPersonType_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Partner-Art - Auflistung' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des List-View für 'Partner-Art - Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_ContactPersonType As Text
        Get
            Return _lsv_ContactPersonType
        End Get
        Set(ByVal value As Text)
            _lsv_ContactPersonType = value
        End Set
    End Property
    ''' <summary>
    ''' Caption of the list view as a whole. The column headers are kept in separate String
    ''' properties.
    ''' </summary>
    Private _lsv_ContactPersonType As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - Matchcode' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_ContactPersonType_Matchcode As String
        Get
            ' Declared as String, not Text like the label and text box captions of this group,
            ' so only a plain header string is held.
            Return _lsv_clm_ContactPersonType_Matchcode
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing or an empty string unchanged.
            _lsv_clm_ContactPersonType_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, not as an empty string.
    ''' </summary>
    Private _lsv_clm_ContactPersonType_Matchcode As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - aktiviert Daten' ein. 
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Partner-Art - aktiviert Daten' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_ContactPersonType_Active As String
        Get
            Return _lsv_clm_ContactPersonType_Active
        End Get
        Set(ByVal value As String)
            ' The header text is stored as given, with no trimming or length check.
            _lsv_clm_ContactPersonType_Active = value
        End Set
    End Property
    ''' <summary>
    ''' Column header for the active flag. The label caption for the same field is held
    ''' separately in the ActiveCharacter field.
    ''' </summary>
    Private _lsv_clm_ContactPersonType_Active As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Partner-Art - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Nachricht für 'Partner-Art - Löschen' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_ContactPersonType_Delete As String
        Get
            ' Returns Nothing until a value has been assigned, because a String field starts
            ' as Nothing, not as an empty string.
            Return _msg_ContactPersonType_Delete
        End Get
        Set(ByVal value As String)
            ' The value is kept verbatim, so #return# stays in the text as a literal token.
            ' Nothing in this setter turns it into a line break.
            _msg_ContactPersonType_Delete = value
        End Set
    End Property
    Private _msg_ContactPersonType_Delete As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Partner-Art - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Nachricht für 'Partner-Art - Bereits Gelöscht' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_ContactPersonType_Killed As String
        Get
            Return _msg_ContactPersonType_Killed
        End Get
        Set(ByVal value As String)
            ' The text is stored exactly as given. The #return#, #Zeit# and #Benutzer#
            ' placeholders are neither checked for nor replaced here.
            _msg_ContactPersonType_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Only the already-deleted message documents #Zeit#, for the deletion date and time, and
    ''' #Benutzer#, for the user who deleted the record. The delete and duplicate messages
    ''' document #return# alone.
    ''' </summary>
    Private _msg_ContactPersonType_Killed As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Partner-Art - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("ContactPersonType")> _
    <Description("Hier geben Sie die Nachricht für 'Partner-Art - Bereits Vorhanden' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_ContactPersonType_DoubleRecord As String
        Get
            Return _msg_ContactPersonType_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' No comparison with the other messages is made, so the same text may be assigned
            ' here and to the delete message.
            _msg_ContactPersonType_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' The duplicate-record message documents only the #return# placeholder.
    ''' </summary>
    Private _msg_ContactPersonType_DoubleRecord As String

#End Region


#Region "CorporationForm"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Geschäftsform' ein.
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Geschäftsform' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_CorporationForm As TextType
        Get
            ' Declared as TextType rather than Text, so button captions form a separate type
            ' from the label captions.
            Return _btn_CorporationForm
        End Get
        Set(ByVal value As TextType)
            _btn_CorporationForm = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing until a caption is assigned.
    ''' </summary>
    Private _btn_CorporationForm As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CorporationForm_Headline As Text
        Get
            Return _lbl_CorporationForm_Headline
        End Get
        Set(ByVal value As Text)
            ' The general headline is independent of the Register, Search and Selection
            ' headlines that follow.
            _lbl_CorporationForm_Headline = value
        End Set
    End Property
    Private _lbl_CorporationForm_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CorporationForm_Headline_Register As Text
        Get
            Return _lbl_CorporationForm_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_CorporationForm_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' The Register, Search and Selection headline fields share one description, yet each holds
    ''' its own value.
    ''' </summary>
    Private _lbl_CorporationForm_Headline_Register As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CorporationForm_Headline_Search As Text
        Get
            Return _lbl_CorporationForm_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Assigning this headline leaves the Register and Selection headlines unchanged.
            _lbl_CorporationForm_Headline_Search = value
        End Set
    End Property
    Private _lbl_CorporationForm_Headline_Search As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CorporationForm_Headline_Selection As Text
        Get
            Return _lbl_CorporationForm_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_CorporationForm_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing is returned until this field is assigned, even if its sibling headlines are set.
    ''' </summary>
    Private _lbl_CorporationForm_Headline_Selection As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Matchcode' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CorporationForm_Matchcode As Text
        Get
            Return _lbl_CorporationForm_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_CorporationForm_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Label caption for the matchcode, kept apart from the text box caption below.
    ''' </summary>
    Private _lbl_CorporationForm_Matchcode As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Geschäftsform - Matchcode' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Geschäftsform - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_CorporationForm_Matchcode As Text
        Get
            Return _txt_CorporationForm_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_CorporationForm_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Text box caption for the matchcode. It is independent of the label field of the same
    ''' name.
    ''' </summary>
    Private _txt_CorporationForm_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Geschäftsform - Auflistung' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des List-View für 'Geschäftsform - Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_CorporationForm As Text
        Get
            Return _lsv_CorporationForm
        End Get
        Set(ByVal value As Text)
            _lsv_CorporationForm = value
        End Set
    End Property
    Private _lsv_CorporationForm As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Geschäftsform - Matchcode' ein. 
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Geschäftsform - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_CorporationForm_Matchcode As String
        Get
            ' A plain String column header, unlike the Text-typed list view caption above it.
            Return _lsv_clm_CorporationForm_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_CorporationForm_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' This group declares only a matchcode column. It has no column for an active flag.
    ''' </summary>
    Private _lsv_clm_CorporationForm_Matchcode As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Geschäftsform - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Nachricht für 'Geschäftsform - Löschen' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CorporationForm_Delete As String
        Get
            ' Nothing is returned before the first assignment, so a caller reading the message
            ' must allow for Nothing.
            Return _msg_CorporationForm_Delete
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing or an empty string without complaint; the previous text is
            ' simply overwritten.
            _msg_CorporationForm_Delete = value
        End Set
    End Property
    Private _msg_CorporationForm_Delete As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Gelöscht' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CorporationForm_Killed As String
        Get
            Return _msg_CorporationForm_Killed
        End Get
        Set(ByVal value As String)
            ' Stored unchanged with its placeholders. A text that omits #Zeit# or #Benutzer#
            ' is accepted just the same.
            _msg_CorporationForm_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Backs the already-deleted message for legal forms. Per its description it offers
    ''' #return#, #Zeit# and #Benutzer#.
    ''' </summary>
    Private _msg_CorporationForm_Killed As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("CorporationForm")> _
    <Description("Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Vorhanden' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CorporationForm_DoubleRecord As String
        Get
            Return _msg_CorporationForm_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' The setter does not check for the #return# placeholder; any string, including
            ' Nothing, is stored.
            _msg_CorporationForm_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Documents only #return#, like the delete message of this group.
    ''' </summary>
    Private _msg_CorporationForm_DoubleRecord As String

#End Region


#Region "CostCentre"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Kostenstelle' ein.
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kostenstelle' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_CostCentre As TextType
        Get
            ' TextType, like the other button captions. The headline and label captions of
            ' this group are Text.
            Return _btn_CostCentre
        End Get
        Set(ByVal value As TextType)
            _btn_CostCentre = value
        End Set
    End Property
    Private _btn_CostCentre As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CostCentre_Headline As Text
        Get
            Return _lbl_CostCentre_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_CostCentre_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing. The Register, Search and Selection headlines do not fall back to it.
    ''' </summary>
    Private _lbl_CostCentre_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CostCentre_Headline_Register As Text
        Get
            Return _lbl_CostCentre_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_CostCentre_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Shares its description with the Search and Selection headlines but is stored separately.
    ''' </summary>
    Private _lbl_CostCentre_Headline_Register As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CostCentre_Headline_Search As Text
        Get
            Return _lbl_CostCentre_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_CostCentre_Headline_Search = value
        End Set
    End Property
    Private _lbl_CostCentre_Headline_Search As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CostCentre_Headline_Selection As Text
        Get
            ' Reading this returns only what was assigned here, never a sibling headline.
            Return _lbl_CostCentre_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_CostCentre_Headline_Selection = value
        End Set
    End Property
    Private _lbl_CostCentre_Headline_Selection As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Name' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kostenstelle - Name' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CostCentre_Name As Text
        Get
            Return _lbl_CostCentre_Name
        End Get
        Set(ByVal value As Text)
            _lbl_CostCentre_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Cost centres are listed by name rather than by matchcode, so this label and the field
    ''' below concern the name.
    ''' </summary>
    Private _lbl_CostCentre_Name As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Kostenstelle - Name' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kostenstelle - Name' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_CostCentre_Name As Text
        Get
            Return _txt_CostCentre_Name
        End Get
        Set(ByVal value As Text)
            _txt_CostCentre_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Text box caption for the name, independent of the label caption.
    ''' </summary>
    Private _txt_CostCentre_Name As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Kostenstelle - Auflistung' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des List-View für 'Kostenstelle - Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_CostCentre As Text
        Get
            Return _lsv_CostCentre
        End Get
        Set(ByVal value As Text)
            _lsv_CostCentre = value
        End Set
    End Property
    Private _lsv_CostCentre As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Kostenstelle - Name' ein. 
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kostenstelle - Name' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_CostCentre_Name As String
        Get
            ' A String column header for the name, in contrast to the Text-typed list view
            ' caption.
            Return _lsv_clm_CostCentre_Name
        End Get
        Set(ByVal value As String)
            _lsv_clm_CostCentre_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, not as an empty string.
    ''' </summary>
    Private _lsv_clm_CostCentre_Name As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Kostenstelle - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Nachricht für 'Kostenstelle - Löschen' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CostCentre_Delete As String
        Get
            ' Returns the stored text as it is, with #return# still unreplaced.
            Return _msg_CostCentre_Delete
        End Get
        Set(ByVal value As String)
            ' No trimming or validation takes place. Assigning Nothing leaves the property
            ' reading Nothing.
            _msg_CostCentre_Delete = value
        End Set
    End Property
    Private _msg_CostCentre_Delete As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Gelöscht' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CostCentre_Killed As String
        Get
            Return _msg_CostCentre_Killed
        End Get
        Set(ByVal value As String)
            ' Kept verbatim, placeholders included. #Zeit# and #Benutzer# are left as literal
            ' tokens in the stored text.
            _msg_CostCentre_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' The cost-centre already-deleted message, with the same three documented placeholders as
    ''' in the other groups.
    ''' </summary>
    Private _msg_CostCentre_Killed As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("CostCentre")> _
    <Description("Hier geben Sie die Nachricht für 'Kostenstelle - Bereits Vorhanden' ein." & vbNewLine &
             "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_CostCentre_DoubleRecord As String
        Get
            Return _msg_CostCentre_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no check against the delete or already-deleted messages.
            _msg_CostCentre_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Documents only #return#; neither #Zeit# nor #Benutzer# is listed for this message.
    ''' </summary>
    Private _msg_CostCentre_DoubleRecord As String

#End Region

#Region "CustomsTariffNumber"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Zolltarifnummer' ein.
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zolltarifnummer' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_CustomsTariffNumber As TextType
        Get
            ' A TextType button caption, like those of the legal-form and cost-centre groups.
            Return _btn_CustomsTariffNumber
        End Get
        Set(ByVal value As TextType)
            _btn_CustomsTariffNumber = value
        End Set
    End Property
    Private _btn_CustomsTariffNumber As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Headline As Text
        Get
            Return _lbl_CustomsTariffNumber_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' The general headline; the four more specific headlines below each have their own field.
    ''' </summary>
    Private _lbl_CustomsTariffNumber_Headline As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Headline_Register As Text
        Get
            Return _lbl_CustomsTariffNumber_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Headline_Register = value
        End Set
    End Property
    Private _lbl_CustomsTariffNumber_Headline_Register As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Headline_Search As Text
        Get
            Return _lbl_CustomsTariffNumber_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Headline_Search = value
        End Set
    End Property
    Private _lbl_CustomsTariffNumber_Headline_Search As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Headline_Selection As Text
        Get
            Return _lbl_CustomsTariffNumber_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Headline_Selection = value
        End Set
    End Property
    Private _lbl_CustomsTariffNumber_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Headline_Interface As Text
        Get
            ' A fifth headline field, which only this group has. It carries the same
            ' description as the Register, Search and Selection headlines.
            Return _lbl_CustomsTariffNumber_Headline_Interface
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Headline_Interface = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of the other headline fields, so it must be assigned separately.
    ''' </summary>
    Private _lbl_CustomsTariffNumber_Headline_Interface As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Matchcode' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Matchcode As Text
        Get
            Return _lbl_CustomsTariffNumber_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Label caption for the matchcode. The description and stock-info labels follow as
    ''' separate fields.
    ''' </summary>
    Private _lbl_CustomsTariffNumber_Matchcode As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Beschreibung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Beschreibung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Description As Text
        Get
            Return _lbl_CustomsTariffNumber_Description
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Description = value
        End Set
    End Property
    Private _lbl_CustomsTariffNumber_Description As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Mengen-Info' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - Mengen-Info' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_StockInfo As Text
        Get
            Return _lbl_CustomsTariffNumber_StockInfo
        End Get
        Set(ByVal value As Text)
            ' Accepts any Text value, Nothing included.
            _lbl_CustomsTariffNumber_StockInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Label caption for the stock info, paired with the text box caption declared further
    ''' down.
    ''' </summary>
    Private _lbl_CustomsTariffNumber_StockInfo As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - File-Info' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zolltarifnummer - File-Info' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_CustomsTariffNumber_Interface_FileInfo As Text
        Get
            ' Returned unchanged from the private field below.
            Return _lbl_CustomsTariffNumber_Interface_FileInfo
        End Get
        Set(ByVal value As Text)
            _lbl_CustomsTariffNumber_Interface_FileInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing and is written only through this property.
    ''' </summary>
    Private _lbl_CustomsTariffNumber_Interface_FileInfo As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Matchcode' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Matchcode' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_CustomsTariffNumber_Matchcode As Text
        Get
            Return _txt_CustomsTariffNumber_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_CustomsTariffNumber_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Text box caption for the matchcode, independent of the matching label.
    ''' </summary>
    Private _txt_CustomsTariffNumber_Matchcode As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Beschreibung' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Beschreibung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_CustomsTariffNumber_Description As Text
        Get
            Return _txt_CustomsTariffNumber_Description
        End Get
        Set(ByVal value As Text)
            _txt_CustomsTariffNumber_Description = value
        End Set
    End Property
    ''' <summary>
    ''' Text box caption for the description. It is set apart from the description label.
    ''' </summary>
    Private _txt_CustomsTariffNumber_Description As Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Mengen-Info' ein. 
    ''' </summary>
    <Category("CustomsTariffNumber")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zolltarifnummer - Mengen-Info' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_CustomsTariffNumber_StockInfo As Text
        Get
            Return _txt_CustomsTariffNumber_StockInfo
        End Get
        Set(ByVal value As Text)
            _txt_CustomsTariffNumber_StockInfo = value
        End Set
    End Property
    ''' <summary>
    ''' Text box caption for the stock info. This group defines no list view column or message
    ''' properties.
    ''' </summary>
    Private _txt_CustomsTariffNumber_StockInfo As Text


#End Region

End Class
