' Declares, as one part of the partial LanguageOptions class, the editable UI texts for the State,
' Stock, SupportInfo, Text and text-editor screens: button captions, labels, text-box and
' list-view captions, column headers, tooltips and message templates. Each entry is a public
' Overridable property with Category and Description attributes, so a property grid groups the
' entries by screen and shows the German help line for the selected one. Most entries are
' auto-properties. The three editor combo-box strings near the end use explicit private backing
' fields instead. No member here reads, checks or formats a value; each property only holds what a
' caller assigns.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "State"
    ''' <summary>
    ''' Message template for a State record that was already deleted. The Description names
    ''' #return#, #Zeit# and #Benutzer# as the placeholders an editor may type into it. As a String
    ''' auto-property it is Nothing until something assigns it.
    ''' </summary>
    <Category("State"), _
    Description("Hier geben Sie die Nachricht für 'Land - Bereits Gelöscht' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_State_Killed As String

    ''' <summary>
    ''' Unlike the Killed template above, the Description lists only #return# for this template, so
    ''' no time or user placeholder is documented for duplicate-record messages.
    ''' </summary>
    <Category("State"), _
    Description("Hier geben Sie die Nachricht für 'Land - Bereits Vorhanden' ein." & vbNewLine & _
    "Platzhalter #return# - für Umbruch"), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_State_DoubleRecord As String
#End Region

#Region "Stock"
    ''' <summary>
    ''' Content visibility tells the Windows Forms designer serializer to write out the members of
    ''' the assigned object rather than treating the property as a single value. This matters for
    ''' the object-typed captions in this region, such as this button caption and the labels below.
    ''' </summary>
    <Category("Stock"), _
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Lager' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Stock As TextType

    ''' <summary>
    ''' Main headline label of the Stock screen. Its type is Text, whereas the button above uses
    ''' TextType, so the two cannot be assumed to share members.
    ''' </summary>
    <Category("Stock"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Stock_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headline properties share one identical Description text.
    ''' In a property grid only their property names tell them apart.
    ''' </summary>
    <Category("Stock"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Stock_Headline_Register As Text

    <Category("Stock"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Stock_Headline_Search As Text

    <Category("Stock"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Stock_Headline_Selection As Text

    ''' <summary>
    ''' Caption of the label placed beside the Stock matchcode field. The text-box entry that
    ''' follows holds the field's own caption.
    ''' </summary>
    <Category("Stock"), _
        Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Matchcode' ein."), _
        DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Public Overridable Property lbl_Stock_Matchcode As Text

    ''' <summary>
    ''' Caption for the matchcode text box itself, kept separate from the label caption above so
    ''' that each can be worded differently.
    ''' </summary>
    <Category("Stock"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Lager - Matchcode' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
     Public Overridable Property txt_Stock_Matchcode As Text

    ''' <summary>
    ''' List-view caption for the Stock listing. The column header for that list is held separately,
    ''' as a plain String, in the next property.
    ''' </summary>
    <Category("Stock"), _
       Description("Hier geben Sie die Beschriftung des List-View für 'Lager - Auflistung' ein."), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
       Public Overridable Property lsv_Stock As Text

    ''' <summary>
    ''' Its Category is StockInfo rather than Stock, so a property grid shows this column header in
    ''' a group of its own, apart from every other Stock entry.
    ''' </summary>
    <Category("StockInfo"), _
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lager - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Stock_Matchcode As String

    ''' <summary>
    ''' Confirmation text for deleting a Stock record. As with the other Delete templates, only
    ''' #return# is documented as a placeholder.
    ''' </summary>
    <Category("Stock"), _
        Description("Hier geben Sie die Nachricht für 'Lager - Löschen' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Stock_Delete As String

    ''' <summary>
    ''' Message template for a Stock record that was already deleted. It documents the same three
    ''' placeholders as the State and SupportInfo Killed templates.
    ''' </summary>
    <Category("Stock"), _
      Description("Hier geben Sie die Nachricht für 'Lager - Bereits Gelöscht' ein." & vbNewLine & _
                  "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Stock_Killed As String

    ''' <summary>
    ''' Message template for a duplicate Stock record. Only the #return# line-break placeholder is
    ''' listed.
    ''' </summary>
    <Category("Stock"), _
        Description("Hier geben Sie die Nachricht für 'Lager - Bereits Vorhanden' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Stock_DoubleRecord As String
#End Region

#Region "SupportInfo"
    ''' <summary>
    ''' The SupportInfo region has the same layout as Stock. It adds label and text-box entries for
    ''' a Text field next to the Matchcode field.
    ''' </summary>
    <Category("SupportInfo"), _
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Support-Info' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_SupportInfo As TextType

    <Category("SupportInfo"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_SupportInfo_Headline As Text

    ''' <summary>
    ''' As with Stock, the Register, Search and Selection headlines in this region all share one
    ''' Description.
    ''' </summary>
    <Category("SupportInfo"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_SupportInfo_Headline_Register As Text

    <Category("SupportInfo"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_SupportInfo_Headline_Search As Text

    <Category("SupportInfo"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_SupportInfo_Headline_Selection As Text

    <Category("SupportInfo"), _
        Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Matchcode' ein."), _
        DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Public Overridable Property lbl_SupportInfo_Matchcode As Text

    ''' <summary>
    ''' Label caption for the SupportInfo text field. It pairs with txt_SupportInfo_Text further
    ''' down, in the same way that the matchcode label pairs with its text box.
    ''' </summary>
    <Category("SupportInfo"), _
        Description("Hier geben Sie die Beschriftung des Labels für 'Support-Info - Text' ein."), _
        DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Public Overridable Property lbl_SupportInfo_Text As Text

    <Category("SupportInfo"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Support-Info - Matchcode' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
     Public Overridable Property txt_SupportInfo_Matchcode As Text

    <Category("SupportInfo"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Support-Info - Text' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
     Public Overridable Property txt_SupportInfo_Text As Text

    <Category("SupportInfo"), _
       Description("Hier geben Sie die Beschriftung des List-View für 'Support-Info - Auflistung' ein."), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
       Public Overridable Property lsv_SupportInfo As Text

    ''' <summary>
    ''' Column header for the SupportInfo matchcode column. It is a String, not a Text object like
    ''' the list-view caption above.
    ''' </summary>
    <Category("SupportInfo"), _
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Support-Info - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_SupportInfo_Matchcode As String

    ''' <summary>
    ''' Delete confirmation template for SupportInfo. Only #return# is documented as a placeholder.
    ''' </summary>
    <Category("SupportInfo"), _
        Description("Hier geben Sie die Nachricht für 'Support-Info - Löschen' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_SupportInfo_Delete As String

    ''' <summary>
    ''' Template for a SupportInfo record that was already deleted. #Zeit# and #Benutzer# are
    ''' documented alongside #return#.
    ''' </summary>
    <Category("SupportInfo"), _
      Description("Hier geben Sie die Nachricht für 'Support-Info - Bereits Gelöscht' ein." & vbNewLine & _
                  "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_SupportInfo_Killed As String

    ''' <summary>
    ''' Duplicate-record template for SupportInfo. Only #return# is listed.
    ''' </summary>
    <Category("SupportInfo"), _
        Description("Hier geben Sie die Nachricht für 'Support-Info - Bereits Vorhanden' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_SupportInfo_DoubleRecord As String
#End Region

#Region "Text"
    ''' <summary>
    ''' The Text region repeats the SupportInfo layout entry for entry, with the captions worded for
    ''' the texts screen.
    ''' </summary>
    <Category("Text"), _
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Texte' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Text As TextType

    <Category("Text"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Text_Headline As Text

    ''' <summary>
    ''' The three headline variants here also share a single Description, exactly as in the Stock
    ''' and SupportInfo regions.
    ''' </summary>
    <Category("Text"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Text_Headline_Register As Text

    <Category("Text"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Text_Headline_Search As Text

    <Category("Text"), _
      Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Überschrift der Auflistung' ein."), _
      DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
      Public Overridable Property lbl_Text_Headline_Selection As Text

    <Category("Text"), _
        Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Matchcode' ein."), _
        DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Public Overridable Property lbl_Text_Matchcode As Text

    ''' <summary>
    ''' Label caption for the content field of a text record. It pairs with txt_Text_Text below.
    ''' </summary>
    <Category("Text"), _
        Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Text' ein."), _
        DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Public Overridable Property lbl_Text_Text As Text

    <Category("Text"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Texte - Matchcode' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
     Public Overridable Property txt_Text_Matchcode As Text

    <Category("Text"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Texte - Text' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
     Public Overridable Property txt_Text_Text As Text

    <Category("Text"), _
       Description("Hier geben Sie die Beschriftung des List-View für 'Texte - Auflistung' ein."), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
       Public Overridable Property lsv_Text As Text

    ''' <summary>
    ''' Column header for the texts list. Like the other lsv_clm entries it is a plain String.
    ''' </summary>
    <Category("Text"), _
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Texte - Matchcode' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Text_Matchcode As String

    ''' <summary>
    ''' Delete confirmation template for the Text screen. Only #return# is documented.
    ''' </summary>
    <Category("Text"), _
        Description("Hier geben Sie die Nachricht für 'Texte - Löschen' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Text_Delete As String

    ''' <summary>
    ''' Template for a text record that was already deleted. #Zeit# and #Benutzer# are documented as
    ''' placeholders.
    ''' </summary>
    <Category("Text"), _
      Description("Hier geben Sie die Nachricht für 'Texte - Bereits Gelöscht' ein." & vbNewLine & _
                  "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Text_Killed As String

    ''' <summary>
    ''' Duplicate-record template for the Text screen. Only #return# is listed.
    ''' </summary>
    <Category("Text"), _
        Description("Hier geben Sie die Nachricht für 'Texte - Bereits Vorhanden' ein." & vbNewLine & _
                    "Platzhalter #return# - für Umbruch"), _
       DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Text_DoubleRecord As String
#End Region

#Region "TextEditorProperty"
    ''' <summary>
    ''' Backing stores for the three combo-box properties below. Each starts as Nothing, and the
    ''' getters and setters read and write them directly.
    ''' </summary>
    Private ComboBox_TextEditorPropertyFontItemNotSelected_1Normal_Private As String
    Private ComboBox_TextEditorPropertyFont_3ToolTipNormal_Private As String
    Private ComboBox_TextEditorPropertyFontSize_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Text of the combo-box item that stands for no font selected. These three properties carry no
    ''' DesignerSerializationVisibility attribute, so the designer applies its default visibility to
    ''' them.
    ''' </summary>
    <Category("EditorTextBoxProperty"), _
   Description("Hier geben Sie das Item für die Combo-Box 'Schriftart - keine Auswahl' an.")> _
    Public Overridable Property ComboBox_TextEditorPropertyFontItemNotSelected_1Normal As String
        Get
            ' Returns the stored field unchanged. It yields Nothing if the setter was never
            ' called.
            Return ComboBox_TextEditorPropertyFontItemNotSelected_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given, with no trimming, null check or validation. Nothing and
            ' empty strings are kept and later returned as they are.
            ComboBox_TextEditorPropertyFontItemNotSelected_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the font-name combo box. It is held apart from tt_TextEditor_FontName in the
    ''' TextEditor region, so the two can hold different texts.
    ''' </summary>
    <Category("EditorTextBoxProperty"), _
    Description("Hier geben Sie die ToolTip Beschriftung für die Combo-Box 'Schriftart' an.")> _
     Public Overridable Property ComboBox_TextEditorPropertyFont_3ToolTipNormal As String
        Get
            Return ComboBox_TextEditorPropertyFont_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Plain assignment with no change notification, so controls that already show the old
            ' tooltip are not updated by this setter.
            ComboBox_TextEditorPropertyFont_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the font-size combo box. It exists alongside tt_TextEditor_FontSize below, and
    ''' each has its own storage.
    ''' </summary>
    <Category("EditorTextBoxProperty"), _
    Description("Hier geben Sie die ToolTip Beschriftung für die Combo-Box 'Schriftgröße' an.")> _
     Public Overridable Property ComboBox_TextEditorPropertyFontSize_3ToolTipNormal As String
        Get
            Return ComboBox_TextEditorPropertyFontSize_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Same pass-through store as the other two setters in this region. Any string,
            ' including Nothing, is accepted.
            ComboBox_TextEditorPropertyFontSize_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "TextEditor"
    ''' <summary>
    ''' Tooltips for the text editor's toolbar actions. These are String auto-properties, so each
    ''' one stays Nothing until it is assigned.
    ''' </summary>
    <Category("TextEditor"), _
  Description("Hier geben Sie den Tooltip für 'Text-Editor - Öffnen aus Datei' ein."), _
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_Open As String

    ''' <summary>
    ''' Tooltip for saving the editor content to a file. It is the counterpart of the Open tooltip
    ''' above.
    ''' </summary>
    <Category("TextEditor"), _
  Description("Hier geben Sie den Tooltip für 'Text-Editor - Speichern in Datei' ein."), _
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_Save As String

    ''' <summary>
    ''' Font-name tooltip in the TextEditor category. The EditorTextBoxProperty region above holds
    ''' its own, separate font tooltip strings.
    ''' </summary>
    <Category("TextEditor"), _
  Description("Hier geben Sie den Tooltip für 'Text-Editor - Schriftart' ein."), _
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_FontName As String

    ''' <summary>
    ''' Font-size tooltip in this category. It is independent of
    ''' ComboBox_TextEditorPropertyFontSize_3ToolTipNormal.
    ''' </summary>
    <Category("TextEditor"), _
  Description("Hier geben Sie den Tooltip für 'Text-Editor - Schriftgröße' ein."), _
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_FontSize As String

    ''' <summary>
    ''' The Cut, Copy and Paste tooltips follow one after another and use the same category and
    ''' serialization attributes.
    ''' </summary>
    <Category("TextEditor"), _
  Description("Hier geben Sie den Tooltip für 'Text-Editor - Ausschneiden' ein."), _
  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_Cut As String

    ''' <summary>
    ''' Tooltip for the copy action.
    ''' </summary>
    <Category("TextEditor"), _
     Description("Hier geben Sie den Tooltip für 'Text-Editor - Kopieren' ein."), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_Copy As String

    ''' <summary>
    ''' Tooltip for the paste action. It closes the TextEditor region and this part of the class.
    ''' </summary>
    <Category("TextEditor"), _
    Description("Hier geben Sie den Tooltip für 'Text-Editor - Einfügen' ein."), _
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tt_TextEditor_Paste As String
#End Region
End Class
