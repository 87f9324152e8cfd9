Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Schlüsseldatei"

#Region "PostCode_GovernmentDistrict"

    ''' <summary>
    ''' Fehler, falls kein Bundesland zugeordnet werden konnte.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Regierungsbezirk - Kein Land zu identifizieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_GovernmentDistrict_Interface_StateError As String

    ''' <summary>
    ''' Hier geben Sie die Beschreibung des Fensters ein.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Regierungsbezirk - Import (Abgleich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_PostCode_GovernmentDistrict_Interface As String

#End Region

#Region "PostCode_Counties - Landkreis"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Landkreis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PostCode_Counties As TextType

    ''' <summary>
    ''' Caption of the heading label on the counties page. It is an auto-property without an
    ''' initializer, so it stays Nothing until the language data or a caller assigns a Text object,
    ''' and any code reading its members must allow for Nothing. Content makes the designer
    ''' serializer write the members of the Text object rather than the reference itself.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Headline As Text

    ''' <summary>
    ''' Caption above the list of counties. The Category string alone decides the property grid
    ''' group, so it must read exactly "PostCode_Counties", or the grid opens a separate group for
    ''' this one entry.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Headline_Register As Text

    ''' <summary>
    ''' Caption of the heading over the county search area. Unlike the msg_ entries, its Description
    ''' names no #return# placeholder, so translators are not told that a line break marker applies
    ''' here.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Headline_Search As Text

    ''' <summary>
    ''' Caption of the heading over the county selection area. Overridable lets a derived language
    ''' class return its own Text for this heading without replacing the rest of the county texts.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Headline_Selection As Text

    ''' <summary>
    ''' Caption of the heading in the county import (Abgleich) window, whose window description is
    ''' held separately in frm_PostCode_Counties_Interface as a plain String. This one is a Text
    ''' object, so it goes through Content serialization like the other labels.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Überschrift des Abgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Headline_Interface As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für den Namen des Landkreises ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Name As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - AGS (Amtlicher Gemeindeschlüssel)' ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_AGS As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Interface - Info' ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Interface - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_Interface_ReplicationInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Zusammengehörige Landkreise' ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Landkreis - Zusammengehörige Landkreise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_Counties_AssociatedCounties As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Landkreis - Name' anpassen.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Landkreis - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_Counties_Name As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Landkreis - AGS (Amtlicher Gemeindeschlüssel)' anpassen.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Landkreis - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_Counties_AGS As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Landkreis - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PostCode_Counties As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Landkreis - Zusammengehörige Landkreise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PostCode_Counties_AssociatedCounties As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Landkreis - Name' anpassen.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Landkreis - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_Counties_Name As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Landkreis - AGS' anpassen.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Landkreis - AGS' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_Counties_AGS As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Landkreis - Zusammengehörige Landkreise' anpassen.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Landkreis - Zusammengehörige Landkreise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_Counties_AssociatedCounties As String

    ''' <summary>
    ''' Eine Sicherheitsabfrage bevor ein Landkreis gelöscht wird.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Landkreis - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_Counties_Delete As String

    ''' <summary>
    ''' Info, falls ein Landkreis bereits gelöscht worden ist.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Landkreis - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_Counties_Killed As String

    ''' <summary>
    ''' Ein Landkreis ist schon einmal angelegt worden.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Landkreis - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_Counties_DoubleRecord As String

    ''' <summary>
    ''' Fehler, falls kein Bundesland zugeordnet werden konnte.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Landkreis - Kein Land zu identifizieren' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_Counties_Interface_StateError As String

    ''' <summary>
    ''' Hier geben Sie die Beschreibung des Fensters ein.
    ''' </summary>
    <Category("PostCode_Counties")>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Landkreis - Import (Abgleich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_PostCode_Counties_Interface As String

#End Region

#Region "PostCode_City - Ort"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PostCode_City As TextType

    ''' <summary>
    ''' Caption of the heading label on the town page. Like every Text property here it defaults to
    ''' Nothing, because the auto-property has no initializer.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Headline As Text

    ''' <summary>
    ''' Caption above the list of towns. It sits in the "PostCode_City" grid group; renaming that
    ''' string for one property moves only that property to a new group.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Headline_Register As Text

    ''' <summary>
    ''' Caption of the heading over the town search area. The Description attribute supplies the
    ''' help text the property grid shows under the list when this entry is selected.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Headline_Search As Text

    ''' <summary>
    ''' Caption of the heading over the town selection area. Overridable lets a derived language
    ''' class supply its own heading while inheriting the other town texts.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Headline_Selection As Text

    ''' <summary>
    ''' Caption of the heading in the town import (Abgleich) window. The window's own description
    ''' lives in frm_PostCode_City_Interface, declared elsewhere.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift des Abgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Headline_Interface As Text

    ''' <summary>
    ''' Caption of the label for the town matchcode. It belongs with txt_PostCode_City_Matchcode for
    ''' the input field and lsv_clm_PostCode_City_Matchcode for the list column, so a wording change
    ''' usually touches all three. The column text is a plain String, while the label and field
    ''' texts are Text objects.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für den Ort ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Name As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für die PLZ ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Postcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für den Ortsteil ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Ortsteil' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_District As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für den AGS ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_AGS As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Interface - Info' ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Interface - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_City_Interface_ReplicationInfo As Text

    ''' <summary>
    ''' Caption of the matchcode input field. It is a Text object, unlike the String list column
    ''' captions, so the designer serializes its members because of Content rather than storing a
    ''' single string value.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_City_Matchcode As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Name' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_City_Name As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - PLZ' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_City_Postcode As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Ortsteil' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Ortsteil' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_City_District As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_City_AGS As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View ein.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Ort - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PostCode_City As Text

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - AGS (amtlicher Gemeindeschlüssel)' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - AGS (amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_AGS As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Matchcode' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_City_Matchcode As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Name' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_City_Name As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Postleitzahl' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_City_Postcode As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - Ortsteil' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Ortsteil' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_City_District As String

    ''' <summary>
    ''' Hier können Sie die Beschriftung für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' anpassen.
    ''' </summary>
    <Category("PostCode_City")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_City_AGS As String

#End Region

#End Region

End Class
