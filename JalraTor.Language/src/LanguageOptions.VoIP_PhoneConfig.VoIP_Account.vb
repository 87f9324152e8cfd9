' Declares the translatable captions and messages for the VoIP phone configuration and VoIP
' account screens as properties of LanguageOptions. Each one is an Overridable auto-property
' carrying three System.ComponentModel attributes: Category, Description and
' DesignerSerializationVisibility. Category sets the group a PropertyGrid files it under, and the
' German Description is the help text shown for it. None has an initializer, so each reads Nothing
' until something assigns it or a derived class overrides it. For the Text and TextType
' properties, Content visibility makes a designer serializer write out the members of the held
' object instead of replacing the object.
Imports System.ComponentModel

Partial Public Class LanguageOptions


#Region "'Konstanten - Telefonie - VoIP-Telefonkonfiguration'"

    ''' <summary>
    ''' Per its Description this is the caption for the repeated phonebook URL field. The list
    ''' column caption lsv_clm_VoIP_PhoneConfig_PhonebookURL is a separate value, so translating one
    ''' leaves the other unchanged.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefonbuch-URL-Wiederholung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_PhoneConfig_PhonebookURL As Text

    ''' <summary>
    ''' The shortcut and key description captions exist twice in this class. They appear here as
    ''' Text properties for the input fields and below as String properties for the list view
    ''' columns, so a translation must set both forms.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Kürzel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_PhoneConfig_KeyboardShortcuts As Text

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_PhoneConfig_KeyboardDescription As Text

    ''' <summary>
    ''' This position caption and msg_VoIP_PhoneConfig_PositionInvalid both relate to key positions.
    ''' Per its Description, that message reports a faulty order in the key configuration.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Position' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_PhoneConfig_PositionNumber As Text

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefon-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_PhoneConfig_PhoneNumber As Text

    ''' <summary>
    ''' Device type captions come one property per option, here a hardphone model and a softphone.
    ''' Their Descriptions state that they label radio buttons.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Geräte-Typ - Hardphone - Fanvil X4G' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_PhoneConfig_DeviceType_Hardphone_FanvilX4G As Text

    ''' <summary>
    ''' A third device type would need its own property here, because no member derives option
    ''' captions from a list.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Geräte-Typ - Softphone - CS' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_PhoneConfig_DeviceType_Softphone_CS As Text

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion - Weiterleiten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_PhoneConfig_Action_Forwarding As Text

    ''' <summary>
    ''' Warm and cold forwarding are the two captions of the action type choice. The column caption
    ''' for that choice is lsv_clm_VoIP_PhoneConfig_ActionType.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion-Art - Warme Weiterleitung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_PhoneConfig_ActionType_Warm As Text

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion-Art - Kalte Weiterleitung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_PhoneConfig_ActionType_Cold As Text

    ''' <summary>
    ''' Tab page captions are typed String rather than Text, so the property holds the caption text
    ''' itself instead of an object with members.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung den Tab 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Design' ein.' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property tabpg_VoIP_PhoneConfig_Design As String

    ''' <summary>
    ''' This is the second tab caption of the phone configuration, and the reorder menu below works
    ''' with its key assignment entries.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung den Tab 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tastenbelegung' ein.' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property tabpg_VoIP_PhoneConfig_KeyAssignment As String

    <Category("Main_Document"), Description("Hier geben Sie die Beschriftung eines Menü für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tastenbelegung - Reihenfolge neu vergeben' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property mnu_VoIP_PhoneConfig_PhoneKey_Reorder As Text
#End Region

#Region "ListView Beschriftungen"
    ''' <summary>
    ''' Every list view column caption in this region is typed String. The #Region blocks only group
    ''' the declarations in the source. They change nothing in the compiled class or in the grid's
    ''' grouping, which comes from Category alone.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Mac-Adresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_MacAddress As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - VoIP-Konto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_VoIPAccount As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefonbuch-URL' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_PhonebookURL As String

    ''' <summary>
    ''' The DeviceType column caption is independent of the two device type radio button captions
    ''' above, and nothing here derives one from the other.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Geräte-Type' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_DeviceType As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Kürzel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_KeyboardShortcuts As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tasten-Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_KeyboardDescription As String

    ''' <summary>
    ''' This column caption matches the position text field caption
    ''' txt_VoIP_PhoneConfig_PositionNumber, but the two are typed differently (String here, Text
    ''' there).
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Position' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_PositionNumber As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_Action As String

    ''' <summary>
    ''' Action and ActionType are two separate column captions, one for the action and one for its
    ''' warm or cold kind.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Aktion-Art' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_ActionType As String

    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Telefon-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_VoIP_PhoneConfig_PhoneNumber As String

#End Region

#Region "Fragen - Antwort auf Fragen"

    ''' <summary>
    ''' The Description is built with &amp; and vbNewLine. VB accepts this in an attribute argument
    ''' because both operands are constants, so the grid shows the placeholder hint on its own line.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Löschen des aktuellen VoIP-Telefonkonfigurations' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_VoIP_PhoneConfig_Delete As String

    ''' <summary>
    ''' Per its Description this message covers a configuration that another user has already
    ''' deleted. msg_VoIP_PhoneConfig_Delete instead asks before deleting the current configuration.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - VoIP-Telefonkonfiguration wurde bereits von einem anderen Benutzer gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_VoIP_PhoneConfig_Killed As String

    ''' <summary>
    ''' Per its Description this message is for a phone configuration that already exists. Like the
    ''' other messages it is a plain String that may carry the #return# placeholder.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - VoIP-Telefonkonfiguration bereits vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_VoIP_PhoneConfig_DoubleRecord As String

    ''' <summary>
    ''' The auto-property stores the text exactly as assigned, so any #return# placeholder stays in
    ''' the value. Nothing in this class replaces it with a line break.
    ''' </summary>
    <Category("VoIP_PhoneConfig"), Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Telefonkonfiguration - Tastenkonfiguration - Reihenfolge fehlerhaft' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_VoIP_PhoneConfig_PositionInvalid As String

#End Region

#Region "'Konstanten - Telefonie - VoIP-Konto'"

    ''' <summary>
    ''' This is the only property in the file typed TextType instead of Text or String, so any code
    ''' that assigns or reads it has to use that type.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - VoIP-Konto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_VoIP_Account As TextType

    ''' <summary>
    ''' The three headline captions are separate Text values. Register and Search carry identical
    ''' Description strings, so only their names tell them apart in the grid.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_Headline As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_Headline_Register As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_Headline_Search As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_Name As Text

    ''' <summary>
    ''' The password appears as three captions: this label, the field caption and the repeat field
    ''' caption below. Per their Descriptions all three hold display text for the account form.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_Password As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Rufnummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_PhoneNumber As Text

    ''' <summary>
    ''' Only one account type radio caption is declared in this region, the hardphone one, so any
    ''' other account type option needs its own property.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Konto-Art' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_VoIPAccountType As Text

    ''' <summary>
    ''' The Description of this label includes a trailing colon, while the matching field caption
    ''' txt_VoIP_Account_AssignedUser does not.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer:' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_VoIP_Account_AssignedUser As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Konto - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_Account_Name As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Konto - Passwort' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_Account_Password As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Konto - Passwort-Wiederholung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_Account_PasswordResume As Text

    ''' <summary>
    ''' The phone number caption exists here for the account form, separately from
    ''' txt_VoIP_PhoneConfig_PhoneNumber in the phone configuration region.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Konto - Rufnummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_Account_PhoneNumber As Text

    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_VoIP_Account_AssignedUser As Text

    ''' <summary>
    ''' Like the device type captions above, this radio button caption is a Text value and is
    ''' serialized by content.
    ''' </summary>
    <Category("VoIP_Account"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - VoIP-Konto - Konto-Art - Hardphone (Telefon)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property rad_VoIP_Account_VoIPAccountType_Hardphone As Text

#End Region

End Class
