' Holds the English captions and messages for the State screens, the CommunicationGroup and
' CommunicationType lookups, and the opening ContactPersonType entries. Each one is an override of
' a LanguageOptions member, so callers that hold a LanguageOptions reference get these values
' through virtual dispatch. Every property is a plain pass-through: the getter returns its
' underscore-prefixed backing field and the setter overwrites it, with no validation, events or
' state shared between properties. The attributes only steer design-time tooling: Category groups
' entries in a property grid, Description supplies the German editing hint shown there, and
' DesignerSerializationVisibility.Content asks the designer serializer to persist the value's
' contents. No call order is required, and reading a property before any assignment returns
' whatever its field already holds.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "State"
    ''' <summary>
    ''' In a categorized property grid, this entry and the following State entries appear together
    ''' under one "State" node. The Description string is the hint shown beneath the grid when the
    ''' entry is selected.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Überschrift' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_DeliveryAddition_Headline() As Text
        Get
            ' Returns the backing field directly with no fallback. If nothing has been assigned,
            ' the caller receives the field's default value, which is Nothing for a reference
            ' type.
            Return _lbl_State_DeliveryAddition_Headline
        End Get
        Set(ByVal value As Text)
            ' Replaces the stored value wholesale. It does not merge with the previous Text, raise
            ' a change notification or reject Nothing, so the next Get returns exactly what was
            ' assigned here.
            _lbl_State_DeliveryAddition_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its neighbours, this member is named without "Addition". Any override or caller must
    ''' use this exact spelling, because matching to the base member is by name.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket erlaubt' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_Delivery_PacketActive() As Text
        Get
            Return _lbl_State_Delivery_PacketActive
        End Get
        Set(ByVal value As Text)
            _lbl_State_Delivery_PacketActive = value
        End Set
    End Property

    ''' <summary>
    ''' Net and gross captions are separate properties (PacketNetSum here, PacketGrossSum next, and
    ''' the same pair for Transport), so each surcharge figure can be labelled on its own. Renaming
    ''' one side also means changing the base declaration, since every member here is an override.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket (Netto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_DeliveryAddition_PacketNetSum() As Text
        Get
            Return _lbl_State_DeliveryAddition_PacketNetSum
        End Get
        Set(ByVal value As Text)
            _lbl_State_DeliveryAddition_PacketNetSum = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Paket (Brutto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_DeliveryAddition_PacketGrossSum() As Text
        Get
            Return _lbl_State_DeliveryAddition_PacketGrossSum
        End Get
        Set(ByVal value As Text)
            _lbl_State_DeliveryAddition_PacketGrossSum = value
        End Set
    End Property

    ''' <summary>
    ''' Mirrors the parcel group for freight forwarding: one caption for the enable option, then a
    ''' net caption and a gross caption. Keep the Packet and Transport sets in step when adding or
    ''' renaming.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition erlaubt' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_Delivery_TransportActive() As Text
        Get
            Return _lbl_State_Delivery_TransportActive
        End Get
        Set(ByVal value As Text)
            _lbl_State_Delivery_TransportActive = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition (Netto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_DeliveryAddition_TransportNetSum() As Text
        Get
            Return _lbl_State_DeliveryAddition_TransportNetSum
        End Get
        Set(ByVal value As Text)
            _lbl_State_DeliveryAddition_TransportNetSum = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferzuschlag für das Land - Spedition (Brutto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_State_DeliveryAddition_TransportGrossSum() As Text
        Get
            Return _lbl_State_DeliveryAddition_TransportGrossSum
        End Get
        Set(ByVal value As Text)
            _lbl_State_DeliveryAddition_TransportGrossSum = value
        End Set
    End Property

    ''' <summary>
    ''' The txt_ members from here on carry captions for the State input fields, as opposed to the
    ''' lbl_ captions above. Both kinds use the Text type, so the same object shape serves labels
    ''' and text boxes.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Name' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_Name() As Text
        Get
            Return _txt_State_Name
        End Get
        Set(ByVal value As Text)
            _txt_State_Name = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Länderkennung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_Identifier() As Text
        Get
            Return _txt_State_Identifier
        End Get
        Set(ByVal value As Text)
            _txt_State_Identifier = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - EDI-Kennung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_EDIIdentifier() As Text
        Get
            Return _txt_State_EDIIdentifier
        End Get
        Set(ByVal value As Text)
            _txt_State_EDIIdentifier = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Ländervorwahl' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_Prefix() As Text
        Get
            Return _txt_State_Prefix
        End Get
        Set(ByVal value As Text)
            _txt_State_Prefix = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Sprache' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_Language() As Text
        Get
            Return _txt_State_Language
        End Get
        Set(ByVal value As Text)
            _txt_State_Language = value
        End Set
    End Property

    ''' <summary>
    ''' These four txt_ surcharge members pair one-to-one with the lbl_ surcharge captions earlier
    ''' in this region (packet net and gross, transport net and gross). Editing one of a pair
    ''' without the other can make a label and its field read differently.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Paket (Netto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_DeliveryAddition_PacketNetSum() As Text
        Get
            Return _txt_State_DeliveryAddition_PacketNetSum
        End Get
        Set(ByVal value As Text)
            _txt_State_DeliveryAddition_PacketNetSum = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Paket (Brutto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_DeliveryAddition_PacketGrossSum() As Text
        Get
            Return _txt_State_DeliveryAddition_PacketGrossSum
        End Get
        Set(ByVal value As Text)
            _txt_State_DeliveryAddition_PacketGrossSum = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Spedition (Netto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_DeliveryAddition_TransportNetSum() As Text
        Get
            Return _txt_State_DeliveryAddition_TransportNetSum
        End Get
        Set(ByVal value As Text)
            _txt_State_DeliveryAddition_TransportNetSum = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Land - Lieferzuschlag für das Land - Spedition (Brutto)' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_State_DeliveryAddition_TransportGrossSum() As Text
        Get
            Return _txt_State_DeliveryAddition_TransportGrossSum
        End Get
        Set(ByVal value As Text)
            _txt_State_DeliveryAddition_TransportGrossSum = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without parentheses, which in Visual Basic is the same as the empty-parameter form
    ''' used elsewhere. It returns a Text for the list view as a whole, while the column headers
    ''' below are plain Strings.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Land - Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_State As Text
        Get
            Return _lsv_State
        End Get
        Set(ByVal value As Text)
            _lsv_State = value
        End Set
    End Property

    ''' <summary>
    ''' Column headers are typed String rather than Text, so each carries only the caption itself.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Kennung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_State_Identifier() As String
        Get
            Return _lsv_clm_State_Identifier
        End Get
        Set(ByVal value As String)
            ' Stores the string exactly as given, with no trimming or length check. An empty
            ' string or Nothing is kept and returned as is by the getter.
            _lsv_clm_State_Identifier = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Bezeichnung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_State_Name() As String
        Get
            Return _lsv_clm_State_Name
        End Get
        Set(ByVal value As String)
            _lsv_clm_State_Name = value
        End Set
    End Property

    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Land - Vorwahl' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_State_Prefix() As String
        Get
            Return _lsv_clm_State_Prefix
        End Get
        Set(ByVal value As String)
            _lsv_clm_State_Prefix = value
        End Set
    End Property

    ''' <summary>
    ''' Message templates are Strings whose Description lists the placeholder tokens an editor may
    ''' use; this one documents only #return#. The property stores and returns the template
    ''' verbatim, so no token replacement happens here.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Land - Löschen' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch"),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_State_Delete() As String
        Get
            ' Hands back the raw template. For example, if "Delete this country?#return#It cannot
            ' be restored." was assigned, this returns that exact text with #return# still in
            ' place.
            Return _msg_State_Delete
        End Get
        Set(ByVal value As String)
            _msg_State_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Description is built from two literals joined with vbCrLf, so the grid hint shows the
    ''' placeholder list on its own line. This template documents #return#, #Zeit# and #Benutzer#.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Land - Bereits Gelöscht' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_State_Killed() As String
        Get
            ' No substitution happens on read. A stored template such as "Deleted #Zeit##return#by
            ' #Benutzer#" comes back character for character, with all three tokens included.
            Return _msg_State_Killed
        End Get
        Set(ByVal value As String)
            _msg_State_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The third message of the State set; like the delete message, its hint names only #return#.
    ''' </summary>
    <ComponentModel.Category("State"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Land - Bereits Vorhanden' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch"),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_State_DoubleRecord() As String
        Get
            Return _msg_State_DoubleRecord
        End Get
        Set(ByVal value As String)
            _msg_State_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "CommunicationGroup"
    ''' <summary>
    ''' The first CommunicationGroup entry, where the Category string switches the grid grouping.
    ''' This region holds headline and matchcode captions, then String captions for the individual
    ''' communication groups.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationGroup_Headline_Search() As Text
        Get
            Return _lbl_CommunicationGroup_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationGroup_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' The Search and Selection headlines are separate overrides with their own backing fields, so
    ''' assigning one never changes the other.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationGroup_Headline_Selection() As Text
        Get
            Return _lbl_CommunicationGroup_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationGroup_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode appears three times in this region, as lbl_, txt_ and lsv_clm_ members. The first
    ''' two are Text and the column header is String, the same split used in State.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationGroup_Matchcode() As Text
        Get
            Return _lbl_CommunicationGroup_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationGroup_Matchcode = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommunikations-Gruppe - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CommunicationGroup_Matchcode() As Text
        Get
            Return _txt_CommunicationGroup_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_CommunicationGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Because this column header is a String, it holds only caption text, unlike the Text-typed
    ''' lbl_ and txt_ matchcode members just above.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommunikations-Gruppe - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CommunicationGroup_Matchcode() As String
        Get
            Return _lsv_clm_CommunicationGroup_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_CommunicationGroup_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The def_ members hold String captions for the individual communication groups: phone, fax,
    ''' mail, internet, handy and letter. Each has its own field, and its setter stores the value as
    ''' given.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Telefon' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Phone() As String
        Get
            ' Returns the stored caption unchanged: an empty string stays empty and Nothing stays
            ' Nothing. Any default text therefore has to be assigned to this property or its field
            ' first.
            Return _def_CommunicationGroup_Phone
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Phone = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Telefax' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Fax() As String
        Get
            Return _def_CommunicationGroup_Fax
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Fax = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe E-Mail' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Mail() As String
        Get
            Return _def_CommunicationGroup_Mail
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Mail = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Internet' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Internet() As String
        Get
            Return _def_CommunicationGroup_Internet
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Internet = value
        End Set
    End Property

    ''' <summary>
    ''' The member name Handy is used as declared. Its caption is independent of the Phone caption
    ''' above because each has its own backing field.
    ''' </summary>
    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Handy' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Handy() As String
        Get
            Return _def_CommunicationGroup_Handy
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Handy = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationGroup"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Brief' an."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property def_CommunicationGroup_Letter() As String
        Get
            Return _def_CommunicationGroup_Letter
        End Get
        Set(ByVal value As String)
            _def_CommunicationGroup_Letter = value
        End Set
    End Property
#End Region

#Region "CommunicationType"
    ''' <summary>
    ''' The button caption uses TextType rather than Text, so callers that read it through
    ''' LanguageOptions receive a TextType. Changing the type here requires the same change to the
    ''' base member.
    ''' </summary>
    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kommunikations-Art' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_CommunicationType() As TextType
        Get
            ' Returns the TextType held in the field with no conversion to Text.
            Return _btn_CommunicationType
        End Get
        Set(ByVal value As TextType)
            _btn_CommunicationType = value
        End Set
    End Property

    ''' <summary>
    ''' CommunicationType has four headline labels (plain, Register, Search and Selection), each
    ''' with its own field, so the heading of one screen can differ from another.
    ''' </summary>
    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationType_Headline() As Text
        Get
            Return _lbl_CommunicationType_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationType_Headline = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationType_Headline_Register() As Text
        Get
            Return _lbl_CommunicationType_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationType_Headline_Register = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationType_Headline_Search() As Text
        Get
            Return _lbl_CommunicationType_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationType_Headline_Search = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationType_Headline_Selection() As Text
        Get
            Return _lbl_CommunicationType_Headline_Selection
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationType_Headline_Selection = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_CommunicationType_Matchcode() As Text
        Get
            Return _lbl_CommunicationType_Matchcode
        End Get
        Set(ByVal value As Text)
            _lbl_CommunicationType_Matchcode = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommunikations-Art - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_CommunicationType_Matchcode() As Text
        Get
            Return _txt_CommunicationType_Matchcode
        End Get
        Set(ByVal value As Text)
            _txt_CommunicationType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without parentheses, like lsv_State. It is the Text caption for the
    ''' communication-type list view and is grouped under the CommunicationType category.
    ''' </summary>
    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Branche - Kommunikations-Art' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_CommunicationType As Text
        Get
            Return _lsv_CommunicationType
        End Get
        Set(ByVal value As Text)
            _lsv_CommunicationType = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommunikations-Art - Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_CommunicationType_Matchcode() As String
        Get
            Return _lsv_clm_CommunicationType_Matchcode
        End Get
        Set(ByVal value As String)
            _lsv_clm_CommunicationType_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same three-message pattern as State: Delete, Killed and DoubleRecord. The Killed
    ''' template documents #Zeit# and #Benutzer# in addition to #return#.
    ''' </summary>
    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Löschen' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch"),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CommunicationType_Delete() As String
        Get
            Return _msg_CommunicationType_Delete
        End Get
        Set(ByVal value As String)
            _msg_CommunicationType_Delete = value
        End Set
    End Property

    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Bereits Gelöscht' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CommunicationType_Killed() As String
        Get
            ' A template assigned with tokens, for example "#Benutzer# removed it at #Zeit#", is
            ' returned unchanged. This getter does not look up values for those tokens.
            Return _msg_CommunicationType_Killed
        End Get
        Set(ByVal value As String)
            _msg_CommunicationType_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The DoubleRecord text is held separately from the Delete text, so editing one template
    ''' leaves the other intact.
    ''' </summary>
    <ComponentModel.Category("CommunicationType"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Bereits Vorhanden' ein." & vbCrLf &
            "Platzhalter #return# - für Umbruch"),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_CommunicationType_DoubleRecord() As String
        Get
            Return _msg_CommunicationType_DoubleRecord
        End Get
        Set(ByVal value As String)
            _msg_CommunicationType_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "ContactPersonType"
    ''' <summary>
    ''' ContactPersonType follows the CommunicationType layout under its own Category: a TextType
    ''' button caption, then Text headline labels.
    ''' </summary>
    <ComponentModel.Category("ContactPersonType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Partner-Art' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_ContactPersonType() As TextType
        Get
            Return _btn_ContactPersonType
        End Get
        Set(ByVal value As TextType)
            _btn_ContactPersonType = value
        End Set
    End Property

    <ComponentModel.Category("ContactPersonType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ContactPersonType_Headline() As Text
        Get
            ' A direct field read; the Register and Search headlines below are stored
            ' independently of this plain headline.
            Return _lbl_ContactPersonType_Headline
        End Get
        Set(ByVal value As Text)
            _lbl_ContactPersonType_Headline = value
        End Set
    End Property

    <ComponentModel.Category("ContactPersonType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ContactPersonType_Headline_Register() As Text
        Get
            Return _lbl_ContactPersonType_Headline_Register
        End Get
        Set(ByVal value As Text)
            _lbl_ContactPersonType_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The last override in this class, and like the rest a direct field pass-through. A further
    ''' ContactPersonType caption would need an override matching its base declaration and a backing
    ''' field of the same type.
    ''' </summary>
    <ComponentModel.Category("ContactPersonType"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein."),
    ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_ContactPersonType_Headline_Search() As Text
        Get
            Return _lbl_ContactPersonType_Headline_Search
        End Get
        Set(ByVal value As Text)
            _lbl_ContactPersonType_Headline_Search = value
        End Set
    End Property
#End Region

End Class
