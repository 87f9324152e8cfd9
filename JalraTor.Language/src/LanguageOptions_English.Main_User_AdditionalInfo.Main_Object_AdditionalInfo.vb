' Supplies the English language set's values for two groups of user-interface texts: captions and
' messages for additional object information, and captions and a message for additional employee
' information. Each member is an auto-implemented property that overrides a declaration in
' LanguageOptions, so the base type fixes every name and type and this class only holds the
' values. The attributes on every property feed component-model tooling: Category groups them
' under one heading in a PropertyGrid, Description supplies the German help text shown below the
' grid, and DesignerSerializationVisibility.Content asks the designer serializer to write out an
' object's contents rather than a reference to it. No member contains logic, and each value stays
' Nothing until something assigns it.
Imports System.ComponentModel
Imports JalraTor.TypeConverter

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Haupt - Objekt-Zusatz"

    ''' <summary>
    ''' The category string must be spelled identically on every property of this region, because a
    ''' single differing character makes the PropertyGrid show that property under a separate
    ''' heading. The doubled parentheses around the enum value only group it, so it passes the same
    ''' Content value as the single-parenthesis form used in the employee region.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Beendet' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lbl_Main_Object_AdditionalInfo_Finished As Text

    ''' <summary>
    ''' Label captions in this region are typed as Text, while the list-view column captions further
    ''' down are plain String. Because these are overrides, each type must match the base
    ''' declaration exactly, so changing a type here alone stops the class from compiling.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - End-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lbl_Main_Object_AdditionalInfo_EndDate As Text

    ''' <summary>
    ''' Textbox captions repeat concepts already covered by the labels, for example EndDate exists
    ''' both as lbl_ and as txt_. Each screen element therefore has its own override, and editing
    ''' one caption leaves the other untouched.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Objekt-Art' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_ObjectType As Text

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_Number As Text

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Umsatzplan' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_SalesVolume As Text

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_StartDate As Text

    ''' <summary>
    ''' The expected end date is named ExpectedDateOfEnd here but ExpectedEndDate for the list-view
    ''' column. Both spellings come from the base declarations, so a search for one of them misses
    ''' the other.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - voraussichtliches End-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_ExpectedDateOfEnd As Text

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - End-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property txt_Main_Object_AdditionalInfo_EndDate As Text

    ''' <summary>
    ''' From here on the properties hold list-view column captions as String. An unassigned one is
    ''' Nothing, so code that reads it for a column header receives Nothing rather than an empty
    ''' string.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Objekt-Typ' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_ObjectType As String

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_ObjectNumber As String

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_StartDate As String

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - End-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_EndDate As String

    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - voraussichtliches End-Datum' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_ExpectedEndDate As String

    ''' <summary>
    ''' Although it is named _End, its description calls this the 'Beendet' (finished) column. That
    ''' matches lbl_Main_Object_AdditionalInfo_Finished rather than the end-date column declared
    ''' just above.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Beendet' ein.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property lsv_clm_Main_Object_AdditionalInfo_End As String

    ''' <summary>
    ''' Message descriptions join two constants with vbNewLine, which attribute arguments allow
    ''' because the whole expression is a compile-time constant, and the grid's help pane shows the
    ''' placeholder note on its own line. The note names #return# as the line-break token, so a text
    ''' such as 'Delete?#return#Continue' is stored with the token exactly as typed.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Objekt-Zusatz - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property msg_Main_Object_AdditionalInfo_Delete As String

    ''' <summary>
    ''' This description lists three tokens: #return# for a line break, #Zeit# for the deletion date
    ''' and time, and #Benutzer# for the user who deleted the record. The tokens are German words
    ''' defined by these exact spellings, so an English message should keep them unchanged rather
    ''' than translate them.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Haupt - Objekt-Zusatz - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property msg_Main_Object_AdditionalInfo_Killed As String

    ''' <summary>
    ''' Although it sits in the object region, its description refers to an object number that
    ''' already exists, which makes it a duplicate-record message. Only #return# is documented as a
    ''' token here.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Objekt-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility((DesignerSerializationVisibility.Content))>
    Public Overrides Property msg_Main_Object_AdditionalInfo_DoubleRecord_ObjectNumber As String

#End Region

#Region "Haupt - Mitarbeiter-Zusatzinformationen"

    ''' <summary>
    ''' This is the only TextType property, and like the others it must keep the type its base
    ''' declares. From here on the attribute uses single parentheses and the category
    ''' Main_User_AdditionalInfo, so these properties appear under a second heading in the grid.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Mitarbeiter-Zusatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_User_AdditionalInfo As TextType

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_Headline As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_MainType As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Externes Login-Name (Kürzel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_ExternLoginName As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Personal-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_Number As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_Password As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - PIN' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_Pin As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Eintritt-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_DateEntry As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Austritt-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_DateExit As Text

    ''' <summary>
    ''' OtherInfo1, OtherInfo2 and OtherInfo3 carry identical descriptions, so in the grid's help
    ''' pane only the property name tells them apart. The same holds for the three txt_ OtherInfo
    ''' properties below.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_OtherInfo1 As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_OtherInfo2 As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Sonstige Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_OtherInfo3 As Text

    ''' <summary>
    ''' The three role labels for software user, software administrator and agreement administrator
    ''' are separate overrides. With the grid's default categorized-alphabetical sort, they are
    ''' listed by name, not in the order written here.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Software-Benutzer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_SoftwareUser As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Software-Administrator' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_SoftwareAdmin As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter-Zusatzinformation - Vertrag-Administrator' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_User_AdditionalInfo_SoftwareAgreementAdmin As Text

    ''' <summary>
    ''' This description says 'Mitarbeiter-Type' where the matching label says 'Mitarbeiter-Art'.
    ''' The description is only help text shown in the grid and has no effect on the value the
    ''' property holds.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Mitarbeiter-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_MainType As Text

    ''' <summary>
    ''' Several textbox descriptions add '(Anmeldung an Kasse)', which marks the number, password
    ''' and PIN fields as used for cash-register login. The corresponding labels above lack that
    ''' note.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Personal-Nummer (Anmeldung an Kasse)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_Number As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Externer Login-Name (Kürzel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_ExternLoginName As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Passwort (Anmeldung an Kasse)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_Password As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - PIN (Anmeldung an Kasse)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_PIN As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Eintritt-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_DateEntry As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Austritts-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_DateExit As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_OtherInfo1 As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_OtherInfo2 As Text

    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_User_AdditionalInfo_OtherInfo3 As Text

    ''' <summary>
    ''' This is the last member and the only String in the employee region. Its description
    ''' documents just #return#, unlike the object region, whose already-deleted message also
    ''' defines #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Main_User_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Mitarbeiter-Zusatzinformation - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_User_AdditionalInfo_Delete As String

#End Region

End Class
