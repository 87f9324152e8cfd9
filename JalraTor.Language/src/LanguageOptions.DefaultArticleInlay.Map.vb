Imports System.ComponentModel


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region "Language - Vorlage"
    ''' <summary>
    ''' Each property in this region only passes a value to and from its field, with no check or
    ''' default. Nothing or an empty string is stored and returned unchanged. Category puts the
    ''' entry under "DefaultArticleInlay" in a PropertyGrid, and the Description text is the help
    ''' shown there. Overridable lets a derived language class return its own caption.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            ' The getter reads the field that carries the property name plus "_Private". Renaming
            ' the property leaves that field name as it is, so the storage keeps the old name
            ' until both accessors are edited too. In this name the 1 is the choice number and
            ' 3ToolTipNormal is the slot. This matches 'Auswahl 1' and 'ToolTip Beschriftung' in
            ' the Description.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Because the property is Overridable, a derived class that overrides it supplies both
            ' accessors. This field is then written only if the override calls MyBase, and callers
            ' reach the override rather than this setter.
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' From choice 2 to choice 5, every choice has a TextSection entry (which part goes into the
    ''' matchcode) and a TextCount entry (how many characters of it). Each entry has two slots:
    ''' _1Normal holds the help text and _3ToolTipNormal holds the tooltip. A PropertyGrid shows the
    ''' Description and not the name, so the number in the name and the choice number in the
    ''' Description must be changed together.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            ' In TextSection2_1Normal the 2 is the choice and the 1 belongs to the slot suffix.
            ' When entries are added or renumbered, only the first digit changes. The suffix stays
            ' 1Normal or 3ToolTipNormal, so help and tooltip keep their matching Descriptions.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ' This setter and the getter above are the only members here that touch this field.
            ' Assigning through the property is therefore the one way the help caption for choice
            ' 2 changes.
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Attribute arguments in Visual Basic must be constants, so the German Description text is
    ''' compiled into the assembly. Changing that help text needs a rebuild, and it is separate from
    ''' the caption string this property stores.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            ' The tooltip caption for choice 2 lives in its own field, apart from
            ' TextSection2_1Normal. Setting the help caption leaves this one as it was, and the
            ' other way round.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' TextCount pairs with the TextSection of the same number. Renumbering one of them without the
    ''' other would put a character-count caption on a different choice.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            ' The Description reads 'Anzahl der Zeichen für die Auswahl 2'. That ties this help
            ' caption to the character count of choice 2, and so to TextSection2, not to a count
            ' of choices.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The PropertyGrid groups entries by the Category string. It must be spelled
    ''' "DefaultArticleInlay" exactly as on the other entries, or this entry would appear in a group
    ''' of its own.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            ' The getter returns only this field. No entry here reads another entry's field, so a
            ' caller gets what was last stored for this slot, whatever happened to its siblings.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Choice 3 repeats the four-entry layout of choice 2: Section help, Section tooltip, Count
    ''' help, Count tooltip. Across choices 2 to 5 that is 4 × 4 = 16 properties. With the choice 1
    ''' count tooltip at the top, this region has 17 matchcode captions.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            ' Like every tooltip slot, this getter returns its own field and does not fall back to
            ' the help caption of the same choice. If the tooltip is wanted to equal the help
            ' text, both have to be assigned.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            ' The name and the Description text are the only things that tie TextCount3 to
            ' TextSection3. No code links the two, so keeping the numbers aligned is a naming rule
            ' that a maintainer has to keep by hand.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Choice 4 starts here. Each of its four entries has its own Description string, so editing
    ''' the help text for one slot does not carry over to the other three.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            ' Copying a block to add a choice means changing the digit in four places per
            ' property: the property name, the field name in the getter, the field name in the
            ' setter, and the 'Auswahl' number in the Description.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            ' The Description 'Anzahl der Zeichen für die Auswahl 4' marks this as the count help
            ' for choice 4. Only the caption text is stored here. The character count itself is
            ' not a value of this property.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Choice 5 is the last one defined here. Adding a sixth choice needs a new Section and Count
    ''' pair, with both the help and the tooltip slot.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            ' The help caption for choice 5's section is read through Me, just like the other
            ' matchcode getters. Within this class that is the same field a bare name would reach.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            ' A caller that needs both the help and the tooltip for choice 5 reads two properties,
            ' TextSection5_1Normal and TextSection5_3ToolTipNormal. No member here returns both at
            ' once.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            ' Each choice lists its Section entries before its Count entries. The last four
            ' matchcode properties are therefore Section5 help, Section5 tooltip, Count5 help and
            ' Count5 tooltip.
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            Return Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This setter ends the matchcode captions. The address entries below use the ListView_
            ' prefix, and their Descriptions say 'List-View Elemente' instead of 'Textfeldes'.
            Me.ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The address-on-creation entries use the same two-slot pattern for each kind of record:
    ''' customer, distributor, agent, association and user. Each kind has its own pair, so a caption
    ''' changed for one kind does not change the others.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayCustomerAddressAutomatic_1Normal As String
        Get
            ' The German word in the Description names the record kind: Kunde for Customer,
            ' Lieferant for Distributor, Vertreter for Agent, Verband for Association and
            ' Mitarbeiter for User. Five kinds with two slots each give ten address captions.
            Return Me.ListView_DefaultArticleInlayCustomerAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayCustomerAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayCustomerAddressAutomatic_3ToolTipNormal As String
        Get
            ' This tooltip belongs to the customer kind only. The distributor, agent, association
            ' and user tooltips each read a separate field.
            Return Me.ListView_DefaultArticleInlayCustomerAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayCustomerAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Lieferant - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayDistributorAddressAutomatic_1Normal As String
        Get
            ' The distributor help caption is the one whose Description says 'Lieferant'. That
            ' word is how it is told apart from the customer entry when the German texts are
            ' compared.
            Return Me.ListView_DefaultArticleInlayDistributorAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayDistributorAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Lieferant - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayDistributorAddressAutomatic_3ToolTipNormal As String
        Get
            Return Me.ListView_DefaultArticleInlayDistributorAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayDistributorAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Vertreter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayAgentAddressAutomatic_1Normal As String
        Get
            ' Agent entries carry 'Vertreter' in their Description. Adding another record kind
            ' means a new help and tooltip pair with two new fields, following the ten entries
            ' here.
            Return Me.ListView_DefaultArticleInlayAgentAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayAgentAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Vertreter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayAgentAddressAutomatic_3ToolTipNormal As String
        Get
            Return Me.ListView_DefaultArticleInlayAgentAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayAgentAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Verband - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayAssociationAddressAutomatic_1Normal As String
        Get
            ' The association help caption has 'Verband' in its Description. Like the others, it
            ' has no link to the user or customer captions, even where the same text is wanted for
            ' every kind.
            Return Me.ListView_DefaultArticleInlayAssociationAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayAssociationAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Verband - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayAssociationAddressAutomatic_3ToolTipNormal As String
        Get
            Return Me.ListView_DefaultArticleInlayAssociationAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayAssociationAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Mitarbeiter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayUserAddressAutomatic_1Normal As String
        Get
            ' The user address entries share the 'Voreinstellung Mitarbeiter' wording with the
            ' matchcode captions above. They still live under different names and fields, so
            ' changing one group leaves the other as it was.
            Return Me.ListView_DefaultArticleInlayUserAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayUserAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Mitarbeiter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_DefaultArticleInlayUserAddressAutomatic_3ToolTipNormal As String
        Get
            Return Me.ListView_DefaultArticleInlayUserAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.ListView_DefaultArticleInlayUserAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This caption has no choice number or record kind in its name. Only this one property holds
    ''' the 'Zeichen' label.
    ''' </summary>
    <Category("DefaultArticleInlay"),
 Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Zeichen' an.")>
    Public Overridable Property Description_DefaultArticleInlayMatchCodeAutomaticCharacter_1Normal As String
        Get
            ' No other entry here uses the Description_ prefix in its name. The getter otherwise
            ' works like the rest and returns the stored caption unchanged.
            Return Me.Description_DefaultArticleInlayMatchCodeAutomaticCharacter_1Normal_Private
        End Get
        Set(value As String)
            Me.Description_DefaultArticleInlayMatchCodeAutomaticCharacter_1Normal_Private = value
        End Set
    End Property
	
	''' <summary>
	''' The map entries typed Text carry DesignerSerializationVisibility.Content. The designer
	''' therefore writes the members of the object the getter returns instead of assigning a new
	''' object. The getter must return an instance whenever the designer serializes, or the
	''' generated code has nothing to write into. The setter replaces the whole object, so a
	''' reference taken earlier from the getter keeps pointing at the old one.
	''' </summary>
	<Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Routenplanung' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lblhead_Map_RouteCalculation As Text
        Get
            ' The Map entries switch to an underscore-prefixed field, here
            ' _lblhead_Map_RouteCalculation, instead of the "_Private" suffix used above. A search
            ' for a backing field has to follow the naming style of its group.
            Return _lblhead_Map_RouteCalculation
        End Get
        Set(ByVal value As Text)
            ' The setter assigns the given value to the field with no check. Passing Nothing
            ' leaves the heading without an object for the designer to write its members into.
            _lblhead_Map_RouteCalculation = value
        End Set
    End Property
	<Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Anzeige in Karte' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lblhead_Map_ShowMapAddress As Text
        Get
            ' The 'Anzeige in Karte' heading for an address is read from
            ' _lblhead_Map_ShowMapAddress. The edit-tour heading below has its own field, so the
            ' two can carry different text.
            Return _lblhead_Map_ShowMapAddress
        End Get
        Set(ByVal value As Text)
            _lblhead_Map_ShowMapAddress = value
        End Set
    End Property
	''' <summary>
	''' This property has the same Description as lblhead_Map_ShowMapAddress. In a PropertyGrid only
	''' the property name tells the two apart.
	''' </summary>
	<Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Anzeige in Karte' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lblhead_Map_ShowMapEditTour As Text
        Get
            Return _lblhead_Map_ShowMapEditTour
        End Get
        Set(ByVal value As Text)
            _lblhead_Map_ShowMapEditTour = value
        End Set
    End Property
	
    ''' <summary>
    ''' The routing list column headers are plain strings, unlike the Text-typed headings. Assigning
    ''' one replaces the caption and there are no sub-members to edit. There is one header for each
    ''' column: icon, number and driving instruction.
    ''' </summary>
    <Category("Map"),
         Description("Hier geben Sie die Beschriftung für 'Icon' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_RoutingIcon As String
        Get
            ' The Category here is "Map". In a PropertyGrid these headers therefore sit in a
            ' different group from the DefaultArticleInlay captions, although both are declared in
            ' the same region.
            Return _ListViewHeader_Map_RoutingIcon
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_RoutingIcon = value
        End Set
    End Property
    <Category("Map"),
         Description("Hier geben Sie die Beschriftung für 'Nr' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_RoutingNr As String
        Get
            ' Each routing header has its own field. The icon, number and instruction captions are
            ' therefore set independently, and clearing one leaves the other two in place.
            Return _ListViewHeader_Map_RoutingNr
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_RoutingNr = value
        End Set
    End Property
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für 'Fahranweisung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_RoutingInstruction As String
        Get
            Return _ListViewHeader_Map_RoutingInstruction
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_RoutingInstruction = value
        End Set
    End Property
    ''' <summary>
    ''' The tour list column headers are plain strings: icon, number, company, street, postcode,
    ''' city, federal state and country. Their Description is the same for all of them, so the
    ''' property name is the only thing that identifies which column a caption belongs to.
    ''' </summary>
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourIcon As String
        Get
            ' Each tour header reads a field named like the property with a leading underscore,
            ' for example _ListViewHeader_Map_TourIcon here. The routing headers use the same
            ' scheme, with Routing in place of Tour.
            Return _ListViewHeader_Map_TourIcon
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourIcon = value
        End Set
    End Property
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourNr As String
        Get
            ' TourNr and RoutingNr are separate properties with separate fields. The same word
            ' shown in both lists has to be set twice.
            Return _ListViewHeader_Map_TourNr
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourNr = value
        End Set
    End Property
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourCompany As String
        Get
            Return _ListViewHeader_Map_TourCompany
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourCompany = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourStreet As String
        Get
            Return _ListViewHeader_Map_TourStreet
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourStreet = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourPostCode As String
        Get
            Return _ListViewHeader_Map_TourPostCode
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourPostCode = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourCity As String
        Get
            Return _ListViewHeader_Map_TourCity
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourCity = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourFederalState As String
        Get
            Return _ListViewHeader_Map_TourFederalState
        End Get
        Set(ByVal value As String)
            ' Assigning here changes only the federal state column caption and none of the other
            ' seven tour headers.
            _ListViewHeader_Map_TourFederalState = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für '' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property ListViewHeader_Map_TourCountry As String
        Get
            ' Country is the last tour header. A ninth column would need a new property and field
            ' following this pattern, with "Map" as its Category.
            Return _ListViewHeader_Map_TourCountry
        End Get
        Set(ByVal value As String)
            _ListViewHeader_Map_TourCountry = value
        End Set
    End Property

    ''' <summary>
    ''' These route-option labels use the same Text type and Content serialization as the headings
    ''' above. The rule that the getter must return an instance applies to them as well.
    ''' </summary>
    <Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Routenoptionen' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationRouteSettings As Text
        Get
            ' The route-option headings go back to the Text type. The lbl_ prefix used here
            ' differs from the lblhead_ prefix above, and code has to use each name exactly as
            ' declared.
            Return _lbl_Map_RouteCalculationRouteSettings
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationRouteSettings = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für die Überschrift 'Start' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationStartPoint As Text
        Get
            ' The Start and Ziel headings are stored in separate fields,
            ' _lbl_Map_RouteCalculationStartPoint and _lbl_Map_RouteCalculationEndPoint. Each one
            ' is set on its own.
            Return _lbl_Map_RouteCalculationStartPoint
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationStartPoint = value
        End Set
    End Property

    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für die Überschrift 'Ziel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationEndPoint As Text
        Get
            Return _lbl_Map_RouteCalculationEndPoint
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationEndPoint = value
        End Set
    End Property

    <Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Typ' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationRouteType As Text
        Get
            ' The route type heading is the first of four labels whose Description is 'Typ'. Its
            ' own field keeps its text apart from the three that follow.
            Return _lbl_Map_RouteCalculationRouteType
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationRouteType = value
        End Set
    End Property

    ''' <summary>
    ''' Several route-option labels here share the Description for 'Typ'. Route type, vehicle type,
    ''' route display and edit info differ only by property name.
    ''' </summary>
    <Category("Map"),
 Description("Hier geben Sie die Beschriftung für die Überschrift 'Typ' ein."),
 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationVehicleType As Text
        Get
            ' The vehicle type heading is read from its own field. Its text can differ from the
            ' route type heading, even though both Descriptions say 'Typ'.
            Return _lbl_Map_RouteCalculationVehicleType
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationVehicleType = value
        End Set
    End Property
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für die Überschrift 'Typ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationRouteDisplay As Text
        Get
            Return _lbl_Map_RouteCalculationRouteDisplay
        End Get
        Set(ByVal value As Text)
            ' The setter stores the object it is given. Under Content serialization the designer
            ' then writes into that new object, not into the one held before.
            _lbl_Map_RouteCalculationRouteDisplay = value
        End Set
    End Property
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für die Überschrift 'Typ' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Map_RouteCalculationEditInfo As Text
        Get
            ' The edit info label is the last Text-typed label here. Seven lbl_ route-option
            ' labels and three lblhead_ headings make ten Text entries in the Map category.
            Return _lbl_Map_RouteCalculationEditInfo
        End Get
        Set(ByVal value As Text)
            _lbl_Map_RouteCalculationEditInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only member in this region typed TextType rather than Text or String. Code that
    ''' assigns it has to supply a TextType. Under Content serialization the designer writes into
    ''' the object returned by the getter, so that object must exist when the designer serializes.
    ''' </summary>
    <Category("Map"),
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Route berechnen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteSwitchStartEnd As TextType
        Get
            ' The help text a PropertyGrid shows for this entry names the 'Route berechnen'
            ' button. Code has to use the property name, btn_Map_RouteSwitchStartEnd.
            Return _btn_Map_RouteSwitchStartEnd
        End Get
        Set(ByVal value As TextType)
            ' The setter takes a TextType value and stores it without any check. This is the last
            ' caption in the region.
            _btn_Map_RouteSwitchStartEnd = value
        End Set
    End Property

#End Region

End Class
