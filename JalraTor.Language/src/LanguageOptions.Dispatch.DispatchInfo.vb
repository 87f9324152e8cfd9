' Holds the translatable captions, tooltips and messages for the dispatch, dispatch-info,
' distributor, agent, document-note, association and user screens as properties of
' LanguageOptions. Each property carries a Category, which groups it in a property grid, and a
' German Description shown there to whoever edits the texts. Dispatch and DispatchInfo members are
' auto-implemented and mostly marked for content serialization, while the selection headlines use
' explicit getters and setters over separately declared backing fields. No member does any work
' beyond storing and returning its value. Values are read and written independently, so no call
' order is required.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


#Region "Dispatch"

  ''' <summary>
  ''' Category and Description only affect how the property appears in a property grid; the Content
  ''' directive tells the designer serializer to write out the members of the TextType object rather
  ''' than the object itself. The property is Overridable, so a derived class can replace both
  ''' accessors.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Versand-Art' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Dispatch As TextType

  ''' <summary>
  ''' This auto-implemented Text property has no initializer here, so it stays Nothing until
  ''' something assigns it. Code that reads it should expect Nothing when the language data never
  ''' filled it in.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Headline As Text

  ''' <summary>
  ''' The Register, Search and Selection headlines are three independent properties with identical
  ''' Description texts. Each one is stored separately, so setting one caption leaves the other two
  ''' unchanged, and each screen context can show its own wording.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Headline_Register As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Headline_Search As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Headline_Selection As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Matchcode As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Kennung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Identifier As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_Info As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Versand-Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_ShippingDate As Text

  ''' <summary>
  ''' The Description names the same field as the later txt_Dispatch_ChargeNumber, but the label
  ''' caption and the textbox caption are stored separately. Changing one does not update the other.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Art - Charge-Nummer (Paketnummer o.a.)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Dispatch_ChargeNumber As Text

  ''' <summary>
  ''' The txt_ properties hold the captions for text boxes, while the matching lbl_ properties hold
  ''' the captions for the labels beside them. Both sets use the Text type and content
  ''' serialization, so the same storage rules apply to each.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dispatch_Matchcode As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Kennung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dispatch_Identifier As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dispatch_Info As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Versand-Datum' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dispatch_ShippingDate As Text

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Art - Charge-Nummer (Paketnummer o.a.)' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Dispatch_ChargeNumber As Text

  ''' <summary>
  ''' The caption for the list view itself is a Text, while its column headers below are plain
  ''' Strings. A change of type on either side alters what callers receive and how the designer
  ''' serializes it.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des List-View für 'Versand-Art - Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_Dispatch As Text

  ''' <summary>
  ''' Column headers are plain strings, one property per column: Matchcode here and Identifier next.
  ''' Adding a column to the list view means adding a new property in the same style.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Versand-Art - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Dispatch_Matchcode As String

  <Category("Dispatch")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Versand-Art - Kennung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Dispatch_Identifier As String

  ''' <summary>
  ''' Attribute arguments must be constant expressions. vbNewLine is a constant, so concatenating it
  ''' with &amp; is evaluated at compile time, and the grid shows the placeholder hint on a second
  ''' line. The property stores the message string exactly as given and performs no #return#
  ''' replacement itself.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Art - Löschen' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dispatch_Delete As String

  ''' <summary>
  ''' Three tokens are documented for this message: #return#, #Zeit# and #Benutzer#. For example,
  ''' "Gelöscht am #Zeit##return#von #Benutzer#" is stored verbatim, and any substitution is done by
  ''' whatever code reads the property, not here.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Art - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, " &
               "#Zeit# - für Löschdatum und Zeit, " &
               "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dispatch_Killed As String

  ''' <summary>
  ''' Only #return# is listed for the duplicate-record message, unlike the deleted message above,
  ''' which also offers time and user tokens.
  ''' </summary>
  <Category("Dispatch")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Art - Bereits Vorhanden' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Dispatch_DoubleRecord As String

#End Region


#Region "DispatchInfo"

  ''' <summary>
  ''' The DispatchInfo region mirrors the Dispatch layout: a TextType button, Text headlines, Text
  ''' label and textbox captions, a list caption, String column headers and three String messages.
  ''' It covers only the Matchcode and Text fields, however.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Versand-Info' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_DispatchInfo As TextType

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Headline As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Headline_Register As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Headline_Search As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Headline_Selection As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Matchcode As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_DispatchInfo_Text As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Info - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_DispatchInfo_Matchcode As Text

  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Info - Text' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_DispatchInfo_Text As Text

  ''' <summary>
  ''' Same pattern as lsv_Dispatch. The list caption is a content-serialized Text, kept apart from
  ''' its single String column header below.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View für 'Versand-Info - Auflistung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_DispatchInfo As Text

  ''' <summary>
  ''' Only one column header exists for the DispatchInfo list, against two for the Dispatch list.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Versand-Info - Matchcode' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_DispatchInfo_Matchcode As String

  ''' <summary>
  ''' Like msg_Dispatch_Delete, the Description documents #return#, and the property stores the text
  ''' unchanged.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Info - Löschen' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_DispatchInfo_Delete As String

  ''' <summary>
  ''' Documents the same three tokens as msg_Dispatch_Killed. The two messages are separate
  ''' properties, so each must be translated on its own.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Info - Bereits Gelöscht' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch, " &
               "#Zeit# - für Löschdatum und Zeit, " &
               "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_DispatchInfo_Killed As String

  ''' <summary>
  ''' The duplicate-record message for DispatchInfo lists only #return#, matching its Dispatch
  ''' counterpart.
  ''' </summary>
  <Category("DispatchInfo")>
  <Description("Hier geben Sie die Nachricht für 'Versand-Info - Bereits Vorhanden' ein." & vbNewLine &
               "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_DispatchInfo_DoubleRecord As String

#End Region


#Region "Distributor"

  ''' <summary>
  ''' From here on, headline properties use explicit accessors over backing fields with a _Private
  ''' suffix. The getter returns the field unchanged and the setter assigns without validation, so
  ''' Nothing or an empty string pass straight through. With no DesignerSerializationVisibility
  ''' attribute, the default Visible setting applies.
  ''' </summary>
  <Category("Distributor")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lieferant' an.")>
  Public Overridable Property LabelHeadline_Distributor_1Normal As String
   Get
    Return LabelHeadline_Distributor_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_Distributor_1Normal_Private = value
   End Set
  End Property

  ''' <summary>
  ''' Each headline comes as a pair: the 1Normal property holds the caption and the 3ToolTipNormal
  ''' property holds its tooltip. They sit in different backing fields, so setting the caption never
  ''' fills in the tooltip.
  ''' </summary>
  <Category("Distributor")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lieferant' an.")>
  Public Overridable Property LabelHeadline_Distributor_3ToolTipNormal As String
   Get
    Return LabelHeadline_Distributor_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_Distributor_3ToolTipNormal_Private = value
   End Set
  End Property

  ''' <summary>
  ''' The search and selection headlines for distributors follow the same pair pattern, each with
  ''' its own two backing fields.
  ''' </summary>
  <Category("Distributor")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferant' an.")>
  Public Overridable Property LabelHeadline_DistributorSearch_1Normal As String
   Get
    Return LabelHeadline_DistributorSearch_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_DistributorSearch_1Normal_Private = value
   End Set
  End Property

  <Category("Distributor")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferant' an.")>
  Public Overridable Property LabelHeadline_DistributorSearch_3ToolTipNormal As String
   Get
    Return LabelHeadline_DistributorSearch_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_DistributorSearch_3ToolTipNormal_Private = value
   End Set
  End Property

  <Category("Distributor")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lieferant Auswahl' an.")>
  Public Overridable Property LabelHeadline_DistributorSelection_1Normal As String
   Get
    Return LabelHeadline_DistributorSelection_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_DistributorSelection_1Normal_Private = value
   End Set
  End Property

  <Category("Distributor")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lieferant Auswahl' an.")>
  Public Overridable Property LabelHeadline_DistributorSelection_3ToolTipNormal As String
   Get
    Return LabelHeadline_DistributorSelection_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_DistributorSelection_3ToolTipNormal_Private = value
   End Set
  End Property

  ''' <summary>
  ''' This property sits inside the Distributor region but is tagged Category "Agent". A property
  ''' grid groups by the attribute, not by the #Region directive, which only affects the source
  ''' editor, so it appears under Agent.
  ''' </summary>
  <Category("Agent")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Teamleiter Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentTeamleaderSelection_1Normal As String
      Get
          ' The agent team-leader and agent group properties use backing fields with a leading
          ' underscore instead of the _Private suffix. Renaming or adding fields therefore has to
          ' follow whichever convention the neighbouring property uses.
          Return _LabelHeadline_AgentTeamleaderSelection_1Normal
      End Get
      Set(value As String)
          _LabelHeadline_AgentTeamleaderSelection_1Normal = value
      End Set
  End Property

  <Category("Agent")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Teamleiter Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentTeamleaderSelection_3ToolTipNormal As String
      Get
          Return _LabelHeadline_AgentTeamleaderSelection_3ToolTipNormal
      End Get
      Set(value As String)
          _LabelHeadline_AgentTeamleaderSelection_3ToolTipNormal = value
      End Set
  End Property

  <Category("Agent")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Gruppe Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentGroupSelection_1Normal As String
      Get
          Return _LabelHeadline_AgentGroupSelection_1Normal
      End Get
      Set(value As String)
          _LabelHeadline_AgentGroupSelection_1Normal = value
      End Set
  End Property

  <Category("Agent")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Gruppe Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentGroupSelection_3ToolTipNormal As String
      Get
          Return _LabelHeadline_AgentGroupSelection_3ToolTipNormal
      End Get
      Set(value As String)
          _LabelHeadline_AgentGroupSelection_3ToolTipNormal = value
      End Set
  End Property

  ''' <summary>
  ''' The plain agent selection returns to the _Private suffix convention, so the three agent
  ''' headline pairs use two different backing-field naming styles.
  ''' </summary>
  <Category("Agent")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentSelection_1Normal As String
   Get
    Return LabelHeadline_AgentSelection_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_AgentSelection_1Normal_Private = value
   End Set
  End Property

  <Category("Agent")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreter Auswahl' an.")>
  Public Overridable Property LabelHeadline_AgentSelection_3ToolTipNormal As String
   Get
    Return LabelHeadline_AgentSelection_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_AgentSelection_3ToolTipNormal_Private = value
   End Set
  End Property

#End Region


#Region "DocumentNote"

  ''' <summary>
  ''' The DocumentNote selection headline pair uses the same explicit accessor pattern. It shares
  ''' its category with btn_DocumentNote at the end of the class, so a grid shows them together.
  ''' </summary>
  <Category("DocumentNote")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Belegmerkmal Auswahl' an.")>
  Public Overridable Property LabelHeadline_DocumentNoteSelection_1Normal As String
   Get
    Return LabelHeadline_DocumentNoteSelection_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_DocumentNoteSelection_1Normal_Private = value
   End Set
  End Property

  <Category("DocumentNote")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Belegmerkmal Auswahl' an.")>
  Public Overridable Property LabelHeadline_DocumentNoteSelection_3ToolTipNormal As String
   Get
    Return LabelHeadline_DocumentNoteSelection_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_DocumentNoteSelection_3ToolTipNormal_Private = value
   End Set
  End Property

#End Region


#Region "Association"

  ''' <summary>
  ''' The Association selection pair stores caption and tooltip in two _Private fields and returns
  ''' them unchanged.
  ''' </summary>
  <Category("Association")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verband Auswahl' an.")>
  Public Overridable Property LabelHeadline_AssociationSelection_1Normal As String
   Get
    Return LabelHeadline_AssociationSelection_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_AssociationSelection_1Normal_Private = value
   End Set
  End Property

  <Category("Association")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Verband Auswahl' an.")>
  Public Overridable Property LabelHeadline_AssociationSelection_3ToolTipNormal As String
   Get
    Return LabelHeadline_AssociationSelection_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_AssociationSelection_3ToolTipNormal_Private = value
   End Set
  End Property

#End Region


#Region "User"

  ''' <summary>
  ''' The User selection pair follows the same caption-and-tooltip layout, with no validation in
  ''' either setter.
  ''' </summary>
  <Category("User")>
  <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mitarbeiter Auswahl' an.")>
  Public Overridable Property LabelHeadline_UserSelection_1Normal As String
   Get
    Return LabelHeadline_UserSelection_1Normal_Private
   End Get
   Set(value As String)
    LabelHeadline_UserSelection_1Normal_Private = value
   End Set
  End Property

  <Category("User")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Mitarbeiter Auswahl' an.")>
  Public Overridable Property LabelHeadline_UserSelection_3ToolTipNormal As String
   Get
    Return LabelHeadline_UserSelection_3ToolTipNormal_Private
   End Get
   Set(value As String)
    LabelHeadline_UserSelection_3ToolTipNormal_Private = value
   End Set
  End Property

#End Region


  ''' <summary>
  ''' An auto-implemented property declared outside any region. Its Category still places it with
  ''' the distributor headlines in a grid. It has no content-serialization attribute and no
  ''' initializer, so it is Nothing until assigned.
  ''' </summary>
  <Category("Distributor")>
  <Description("Hier geben Sie einen Text für 'Lieferant - gelöscht' an.")>
  Public Overridable Property des_Distributor_Killed As String

  ''' <summary>
  ''' Declared after the regions, but Category "DocumentNote" groups this TextType button caption
  ''' with the document-note headlines. The Content directive makes the designer serialize the
  ''' members of the TextType object, as for the other buttons.
  ''' </summary>
  <Category("DocumentNote")>
  <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Merkmal' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_DocumentNote As TextType

End Class
