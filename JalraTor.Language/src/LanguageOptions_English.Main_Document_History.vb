' Overrides LanguageOptions members with captions for the document-history screen, plus one user
' message. Category groups the entries in a property-grid editor, and Description shows the editor
' a German hint. DesignerSerializationVisibility.Content tells the designer serializer to write
' each object's contents instead of a reference. Partial allows the class's members to be declared
' across several files.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions
    ''' <summary>
    ''' This one is a plain String, not a Text, so it has no caption or tooltip sub-properties. Its
    ''' description tells editors to use the placeholder #return# for a line break.
    ''' </summary>
    <System.ComponentModel.Category("Main_User_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Mitarbeiter-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_User_AdditionalInfo_DoubleRecord_UserNumber As String

    ''' <summary>
    ''' As a TextType, this expands in the grid into Normal and Alternative, each with its own Text
    ''' and TooltipText.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Verfolgung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Document_History As TextType
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Verfolgung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_History_Headline As Text
    ''' <summary>
    ''' The forward and backward search checkboxes each take a single Text, with no alternative
    ''' caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg-Verfolgung - Vorwärtssuche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_History_LinkForward As Text
    <System.ComponentModel.Category("Main_Document_History")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg-Verfolgung - Rückwärtssuche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_History_LinkBackward As Text
End Class
