Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region " Voreinstellung Artikeleinlagerung "


#Region " Radio_DefaultArticleInlayUserAddressCharacter "

  ''' <summary>
  ''' Every property in this file uses the same Category string, so a PropertyGrid lists them all in
  ''' one group. A different spelling on a single attribute would move that entry into a group of
  ''' its own. The Description text is what the grid shows in its help pane for the selected entry.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Besuchsadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_1Normal As String
    Get
      ' The getter hands back the backing field unchanged, with no fallback text. A Nothing or
      ' empty value goes to the caller as it is.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_1Normal_Private
    End Get
    Set(value As String)
      ' The setter does no checking. Nothing, empty strings and repeated assignments are all
      ' stored as given, and the last write wins.
      RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Each caption property ending in _1Normal has a partner ending in _3ToolTipNormal for the same
  ''' control. The two names differ only in that suffix, and the Descriptions differ only in naming
  ''' the caption or the ToolTip. Keep new entries in the same pair pattern.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Besuchsadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_3ToolTipNormal As String
    Get
      ' The tooltip getter reads a field of its own, separate from the caption's field. The
      ' caption and tooltip of one radio button can therefore differ, and setting one leaves the
      ' other as it was.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Only this field changes on assignment. No event is raised here, so anything already
      ' showing the old tooltip text keeps it until it reads the property again.
      RadioButton_DefaultArticleInlayUserAddressCharacterVisitor_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Going by their Description texts, the four radio-button pairs cover the visiting, shipping,
  ''' billing and contact-person address. Only the last word of each name before the suffix
  ''' (Visitor, Shipping, Billing, ContactPerson) tells them apart.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Lieferadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterShipping_1Normal As String
    Get
      ' Each of the four address captions has its own field. Two captions may hold the same text
      ' without a write to one affecting the other.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterShipping_1Normal_Private
    End Get
    Set(value As String)
      ' .NET strings are immutable, so keeping the caller's reference is enough. Reassigning the
      ' caller's variable afterwards leaves this field holding the earlier text.
      RadioButton_DefaultArticleInlayUserAddressCharacterShipping_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' A PropertyGrid that sorts alphabetically inside the category lists the radio pairs as Billing,
  ''' ContactPerson, Shipping, Visitor. The names first differ at the word after Character, and B
  ''' &lt; C &lt; S &lt; V. A user of such a grid therefore sees these entries in a different order
  ''' from the file order Visitor, Shipping, Billing, ContactPerson.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Lieferadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterShipping_3ToolTipNormal As String
    Get
      ' Like the other getters here, this returns the stored text with no trimming or default
      ' applied on the way out.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterShipping_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Nothing is accepted here and is later read back as Nothing. Code that places this text on
      ' a control has to handle that case itself.
      RadioButton_DefaultArticleInlayUserAddressCharacterShipping_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Overridable lets a derived class replace these accessors. Visual Basic requires an override of
  ''' a read-write property to stay read-write, so it must supply both Get and Set. An override that
  ''' never calls MyBase bypasses this backing field completely.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Rechnungsadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterBilling_1Normal As String
    Get
      ' Reads the Billing caption field, which no other member in this file writes.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterBilling_1Normal_Private
    End Get
    Set(value As String)
      ' Writing the same text twice leaves the stored value as it was, because nothing counts or
      ' compares assignments.
      RadioButton_DefaultArticleInlayUserAddressCharacterBilling_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Attribute arguments must be compile-time constants. The German Category and Description texts
  ''' therefore stay fixed whatever text an instance holds, and they cannot follow the language the
  ''' property values are set to.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Rechnungsadresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterBilling_3ToolTipNormal As String
    Get
      ' The value is the field itself. An empty tooltip stays empty and does not fall back to the
      ' caption text.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterBilling_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Nothing links this setter to the Billing caption setter. Keeping caption and tooltip
      ' consistent is up to the code that fills both.
      RadioButton_DefaultArticleInlayUserAddressCharacterBilling_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The ContactPerson pair closes the radio group. Counted case by case, the file holds 8
  ''' radio-button properties, 20 customer match-code properties and 18 supplier match-code
  ''' properties, 46 in all. Each is a String with one backing field.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Ansprechpartner-Adresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_1Normal As String
    Get
      ' The getter has no side effects, so a grid may call it on every repaint without changing
      ' anything.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_1Normal_Private
    End Get
    Set(value As String)
      ' A PropertyGrid edit writes through this public setter just as code does. Both paths store
      ' the value the same way.
      RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' None of these properties has an Implements clause. Visual Basic binds an interface member to a
  ''' class member only through such a clause, so these properties are reached through the class
  ''' type and not as members of iLanguage_KanBan.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Ansprechpartner-Adresse' an.")>
  Public Overridable Property RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_3ToolTipNormal As String
    Get
      ' Getter for the contact-person tooltip, the last entry of the radio-button region.
      Return RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The match-code entries that follow start with ComboBox_, which sorts before RadioButton_.
      ' A name-sorted grid therefore shows them above every radio entry.
      RadioButton_DefaultArticleInlayUserAddressCharacterContactPerson_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region ' " Radio_DefaultArticleInlayUserAddressCharacter "

#Region "Matchcode"

#Region " Voreinstellung Kunde "

  ''' <summary>
  ''' The customer match-code entries have no party word in their names; only the supplier entries
  ''' add Distributor. The Description texts, which say Kunde or Lieferant, are what show which set
  ''' a property belongs to.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_1Normal As String
    Get
      ' Reads the caption for customer selection 1. According to its Description, this labels the
      ' first part of the automatic match code.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_1Normal_Private
    End Get
    Set(value As String)
      ' The selection number exists only in the property name. No value or parameter carries it,
      ' so each selection needs its own property.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' To pair a caption with its tooltip by Description, look for 'Hilfe-Beschriftung des Textfeldes
  ''' für' in the caption and 'ToolTip Beschriftung des Textfeldes' in the tooltip. Both are
  ''' followed by the same quoted label.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
    Get
      ' Reads the selection 1 tooltip, kept apart from the caption field above.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Writes only the selection 1 tooltip field and leaves the caption untouched.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The TextCount entries label a character-count choice but are still String properties. This
  ''' file holds only caption and tooltip text, not the counts themselves.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_1Normal As String
    Get
      ' The count caption is returned as text. Nothing here parses it into a number.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_1Normal_Private
    End Get
    Set(value As String)
      ' A value such as "5" is stored as the text "5". Nothing checks that it is numeric or that
      ' it lies in any range.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The file lists Section1, Count1, Section2, Count2 and so on. In a name-sorted grid, however,
  ''' every TextCount entry comes before every TextSection entry because Count sorts before Section.
  ''' For example, TextCount5_3ToolTipNormal appears above TextSection1_1Normal.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
    Get
      ' Tooltip text for the selection 1 count, returned as stored.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the count tooltip without touching the count caption.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Selection 2 repeats the four-property pattern of selection 1: section caption, section
  ''' tooltip, count caption, count tooltip.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_1Normal As String
    Get
      ' Reads the selection 2 caption. It shares no field with selection 1, so the two can carry
      ' different labels.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the selection 2 caption as given.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
    Get
      ' Returns the selection 2 tooltip unchanged.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The count entries for selection 2 follow its section entries, as in every customer selection
  ''' here.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_1Normal_Private
    End Get
    Set(value As String)
      ' Stored as text, like the selection 1 count caption. No range is enforced.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
    Get
      ' Reads the count tooltip for selection 2.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Selection 3 follows the same layout. Only the digit in the name and the number in the
  ''' Description change.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the selection 3 caption. A later write replaces it.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
    Get
      ' Returns the selection 3 tooltip with no fallback to its caption.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Count caption for selection 3. The grid lists it among the other TextCount entries, not next
  ''' to TextSection3.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_1Normal_Private
    End Get
    Set(value As String)
      ' No numeric check happens on this count caption either.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
    Get
      ' Reads the selection 3 count tooltip.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Selection 4 uses the same four properties and the same Category as all the others.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_1Normal_Private
    End Get
    Set(value As String)
      ' Writes the selection 4 caption only.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
    Get
      ' Returns the selection 4 tooltip unchanged.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Count caption for selection 4, held as text.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_1Normal_Private
    End Get
    Set(value As String)
      ' The count caption is stored as given, including Nothing or an empty string.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
    Get
      ' Reads the count tooltip for selection 4.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Selection 5 is the last customer selection that has entries here; the customer set runs from 1
  ''' to 5 for both TextSection and TextCount.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_1Normal As String
    Get
      ' Selection numbers are single digits, so a name sort keeps 1 to 5 in order. A selection 10
      ' in the same style would sort ahead of selection 2 because the character 1 precedes 2.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the selection 5 caption, the last customer section caption.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
    Get
      ' Returns the selection 5 tooltip.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The count caption for selection 5 closes the customer count entries.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_1Normal_Private
    End Get
    Set(value As String)
      ' Stored without checks, like every other setter here.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
    Get
      ' Reads the last customer tooltip in the file.
      Return ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The customer region ends after this write. The supplier region that follows repeats its
      ' layout under different names.
      ComboBox_DefaultArticleInlayMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region ' " Voreinstellung Kunde "

#Region " Voreinstellung Lieferant "

  ''' <summary>
  ''' The supplier names are the customer names with Distributor inserted after DefaultArticleInlay.
  ''' A search that ignores that word finds the customer and supplier entries for the same selection
  ''' together.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_1Normal As String
    Get
      ' The supplier caption for selection 1 has its own field. It shares no storage with the
      ' customer selection 1 caption, so the two can differ.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_1Normal_Private
    End Get
    Set(value As String)
      ' Writes only the supplier selection 1 caption.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' As in the customer set, the tooltip entry sits directly after its caption entry. Keeping that
  ''' order keeps each pair next to each other when the grid sorts by name within the category.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
    Get
      ' Returns the supplier selection 1 tooltip unchanged.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the supplier tooltip without touching its caption.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Supplier count captions, like the customer ones, are plain text with no numeric meaning in
  ''' this file.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_1Normal_Private
    End Get
    Set(value As String)
      ' A count written here is kept as text, and nothing checks its range.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
    Get
      ' Reads the supplier count tooltip for selection 1.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' In a name-sorted grid, all supplier entries appear above all customer entries. At the first
  ''' position where the names differ, Distributor begins with D and MatchCode with M.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the supplier selection 2 caption.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
    Get
      ' Returns the supplier selection 2 tooltip.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Supplier count caption for selection 2, held as text.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_1Normal_Private
    End Get
    Set(value As String)
      ' Written as given, with no check.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Supplier selection 3 keeps the section-then-count order of the customer set.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the supplier selection 3 caption.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Count caption for supplier selection 3.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_1Normal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
    Get
      ' Reads the supplier count tooltip for selection 3.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Supplier selection 4 is the last supplier selection that has both section and count entries.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_1Normal As String
    Get
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_1Normal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
    Get
      ' Returns the supplier selection 4 tooltip.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_1Normal As String
    Get
      ' Supplier count caption for selection 4, the last supplier count entry.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_1Normal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_1Normal_Private = value
    End Set
  End Property

  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
    Get
      ' Reads the supplier count tooltip for selection 4.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Supplier selection 5 is the last one; only its TextSection pair has entries here.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_1Normal As String
    Get
      ' Reads the supplier selection 5 caption from its own field.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_1Normal_Private
    End Get
    Set(value As String)
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The Description names supplier selection 5, matching the caption entry above.
  ''' </summary>
  <Category("DefaultArticleInlay")>
  <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
  Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
    Get
      ' Returns the last tooltip in the file unchanged.
      Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Like every setter in the file, this stores the value as given, and a later assignment
      ' replaces it.
      ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region ' " Voreinstellung Lieferant "

#End Region ' Matchcode

#End Region ' " Voreinstellung Artikeleinlagerung "

End Class
