' Declares overridable caption slots for screens that apply running changes to records and for a
' VoIP phone configuration screen. It is one part of a partial class that the compiler merges with
' the other parts. Each slot is an auto-implemented property, and its attributes only change
' design-time tooling: Category sets the group a property grid lists it under, Description
' supplies the help text, and Content visibility makes the designer serialize the members of the
' held object rather than the reference. The properties share no state and need no call order.
' Each holds its type's default value until something assigns it.
Partial Public Class LanguageOptions

#Region "RunningChanges - BankConnectionCheck"
  ''' <summary>
  ''' A property grid groups properties by this exact string, not by the region heading. The heading
  ''' uses " - " where the category uses an underscore. Any property meant to join this group must
  ''' repeat the string character for character. This is the only member of the group.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_BankConnectionCheck"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung Bankverbindung geprüft ja/nein nach Voreinstellung - MwSt. berechnen ja/nein Voreinstellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_BankConnectionCheck_Category As Text

#End Region

#Region "RunningChanges - DocumentNote"
  ''' <summary>
  ''' The four properties below share this category, so a property grid lists them as one group. If
  ''' the string changes on only one of them, that property moves into a group of its own.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DocumentNote"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Beleg-Merkmal nach Voreinstellung - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DocumentNote_Headline As Text
  ''' <summary>
  ''' Holds the info caption for the case where nothing is selected. It is kept apart from the Info
  ''' property so that each state can carry different wording.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DocumentNote"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Beleg-Merkmal nach Voreinstellung - Info ohne Auswahl' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DocumentNote_InfoNone As Text
  ''' <summary>
  ''' Holds the info caption for the case where a selection exists, as the counterpart of InfoNone
  ''' above.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DocumentNote"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Beleg-Merkmal nach Voreinstellung - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DocumentNote_Info As Text
  ''' <summary>
  ''' Follows the group-then-element naming used throughout the file. Here the element part happens
  ''' to equal the group part, which gives the doubled name.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DocumentNote"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Beleg-Merkmal nach Voreinstellung - Beleg-Merkmal' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DocumentNote_DocumentNote As Text

#End Region

#Region "RunningChanges_Article_SetInventoryTo0"
  ''' <summary>
  ''' This category string keeps the region's underscores exactly, while other regions in the file
  ''' use " - " in the heading and an underscore only in the category. Only the Category value
  ''' affects grouping.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_Article_SetInventoryTo0"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Artikel - Artikelbestand auf 0 - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Article_SetInventoryTo0_Headline As Text
  ''' <summary>
  ''' Second and last member of this group. The group has a headline and an info caption, and unlike
  ''' the neighbouring groups it has no InfoNone variant and no field caption.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_Article_SetInventoryTo0"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Artikel - Artikelbestand auf 0 - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Article_SetInventoryTo0_Info As Text

#End Region

#Region "RunningChanges - DeliveryCondition"
  ''' <summary>
  ''' Repeats the DocumentNote layout: a headline, an info caption for no selection, an info
  ''' caption, and a caption for the field itself. Keeping the same four suffixes lets each group be
  ''' handled the same way by name.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DeliveryCondition"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Liefer-Art nach Voreinstellung - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DeliveryCondition_Headline As Text
  <System.ComponentModel.Category("RunningChanges_DeliveryCondition"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Liefer-Art nach Voreinstellung - Info ohne Auswahl' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DeliveryCondition_InfoNone As Text
  <System.ComponentModel.Category("RunningChanges_DeliveryCondition"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Liefer-Art nach Voreinstellung - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DeliveryCondition_Info As Text
  ''' <summary>
  ''' This description and the one for the Dispatch field caption read alike. The two properties
  ''' still carry different category strings, so a property grid shows them in separate groups.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_DeliveryCondition"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Liefer-Art nach Voreinstellung - Stammsatz-Typ Voreinstellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_DeliveryCondition_DeliveryCondition As Text

#End Region

#Region "RunningChanges - Dispatch"
  ''' <summary>
  ''' Same four-member pattern again, under its own category.
  ''' </summary>
  <System.ComponentModel.Category("RunningChanges_Dispatch"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Versand-Art nach Voreinstellung - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Dispatch_Headline As Text
  <System.ComponentModel.Category("RunningChanges_Dispatch"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Versand-Art nach Voreinstellung - Info ohne Auswahl' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Dispatch_InfoNone As Text
  <System.ComponentModel.Category("RunningChanges_Dispatch"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Versand-Art nach Voreinstellung - Info' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Dispatch_Info As Text
  <System.ComponentModel.Category("RunningChanges_Dispatch"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Versand-Art nach Voreinstellung - Stammsatz-Typ Voreinstellung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_RunningChanges_Dispatch_Dispatch As Text

#End Region

#Region "Const - VoIP"
  ''' <summary>
  ''' Both button properties in this region are typed TextType, while every label and text box in
  ''' the file is typed Text. Because Content serialization walks the members of whichever type the
  ''' property holds, changing the type changes what the designer writes for it.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - VoIP-Telefonkonfiguration' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_VoIP_PhoneConfig As TextType

  ''' <summary>
  ''' Uses the same category as every label and text box below it, so the whole phone configuration
  ''' screen appears as one group in a property grid.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tastaturbelegung - hinzufügen' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_VoIP_PhoneConfigKeyboardConfig_Add As TextType

  ''' <summary>
  ''' Overridable lets a derived class replace the getter and setter, for example to compute a
  ''' caption. Because this property is auto-implemented, an override that never calls MyBase leaves
  ''' the hidden backing field unused.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Headline As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Überschrift der Auflistung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Headline_Register As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Überschrift der Auflistung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Headline_Search As Text

  ''' <summary>
  ''' With Content visibility, designer-generated code sets members on the object the getter returns
  ''' instead of assigning a new instance. The getter must therefore return an instance before that
  ''' generated code runs.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Mac-Adresse' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_MacAddress As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Account' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Account As Text

  ''' <summary>
  ''' Like every property here, this holds only the caption shown beside the value, not the value
  ''' itself.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefonbuch-URL' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_PhonebookURL As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Geräte-Typ' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_DeviceType As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Image' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_DisplayImage As Text

  ''' <summary>
  ''' This and the five properties after it form a grid of two kinds, background colour and font
  ''' colour, by three areas, Top, Bottom and Block. Adding a new area means adding one caption of
  ''' each kind to keep the pairs complete.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Hintergrundfarbe Oben' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_BackColor_Top As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Hintergrundfarbe Unten' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_BackColor_Bottom As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Hintergrundfarbe Block' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_BackColor_Block As Text

  ''' <summary>
  ''' Font colour counterpart of the background colour caption for the Top area, in the same area
  ''' order: Top, Bottom, Block.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Schriftfarbe Oben' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_FontColor_Top As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Schriftfarbe Unten' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_FontColor_Bottom As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Display-Schriftfarbe Block' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_FontColor_Block As Text

  ''' <summary>
  ''' Headline for the design view. It pairs with the next property, which titles the short-dial
  ''' block view.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Design-Ansicht - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_DesignShow_Headline As Text

  ''' <summary>
  ''' Headline for the short-dial block view, the second of the two view headlines.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Kurzwahlblock-Ansicht - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Display_BlockShow_Headline As Text

  ''' <summary>
  ''' This property and the ones down to PhoneNumber caption the parts of one key assignment: the
  ''' shortcut, its description, its position, the action, the action type and a phone number.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Kürzel' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_KeyboardShortcuts As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Beschreibung' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_KeyboardDescription As Text

  ''' <summary>
  ''' The property name says PositionNumber while its description only says position. Tooling that
  ''' reads the name and tooling that shows the description will show different wording.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Position' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_PositionNumber As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_Action As Text

  ''' <summary>
  ''' Captions the kind of action, kept separate from the Action caption above so that each can be
  ''' worded on its own.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion-Art' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_ActionType As Text

  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefon-Nummer' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_PhoneConfig_PhoneNumber As Text
#End Region


#Region "VoIP - VoIP_PhoneConfig - TextBox"

  ''' <summary>
  ''' Sits in its own region, but because it shares the VoIP_PhoneConfig category, a property grid
  ''' merges it with the labels above. Regions have no effect at run time or in the grid.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Mac-Adresse' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_PhoneConfig_MacAddress As Text


  ''' <summary>
  ''' Last member of the group. Like the other text box property, it is typed Text rather than
  ''' TextType.
  ''' </summary>
  <System.ComponentModel.Category("VoIP_PhoneConfig"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Passwort' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_PhoneConfig_Account As Text


#End Region

End Class
