' Holds the translatable captions and messages that LanguageOptions exposes for an HTML editing
' control (search and image selection), for two running-deletion workflows on postcode cities and
' streets, and for a ticket-type screen. Every member is an auto-implemented Overridable property
' with no logic, so values are only stored and returned. The Category, Description and
' DesignerSerializationVisibility attributes let a PropertyGrid or designer group the entries,
' show the German help text and serialize them. The name prefix follows the kind of control being
' labelled: rad_ and lbl_ are typed Text, btn_ is TextType, and cmbitm_ and msg_ are plain String.
Imports System.ComponentModel
Imports CSDatabase
Imports CSDatabase.DatabaseAccess
Imports CSDatabase.DatabaseDB
Imports CSSystem
Imports CSSystem.SpecialTabs
Imports CSSystem.SysMenu
Imports CSSystem.SysMenuItem.Action
Imports CSSystem.SysTabControl
Imports CSSystem.SysTabControl.TabItem

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Caption of the radio button that picks downward search in the HTML control's find feature.
    ''' Like every rad_ and lbl_ member it is typed Text rather than String, so a designer
    ''' serializes whatever Text contains as content, not as a single string value.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'HTML-Control - Suche - Suchrichtung - abwärts' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_HTMLControl_Search_DirectionDown As Text

    ''' <summary>
    ''' First of three radio captions for the image source. The Descriptions set importing from a
    ''' URL apart from referring to an internet URL and from a local file given by an absolute path.
    ''' Only the captions live here, and nothing in these properties links a caption to the option
    ''' it selects.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'HTML-Control - Bild-Auswahl - Quelle - Import von URL' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_HTMLControl_Image_ImportFromURL As Text

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'HTML-Control - Bild-Auswahl - Quelle - Internet-URL' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_HTMLControl_Image_InternetURL As Text

    ''' <summary>
    ''' The Description asks for wording that makes clear the local file is addressed by an absolute
    ''' path, so a translation should keep that detail.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'HTML-Control - Bild-Auswahl - Quelle - Lokale Datei mit absoluten Pfad' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_HTMLControl_Image_LocalFile As Text

    ''' <summary>
    ''' First of five String combo-box items for image alignment: left, right, bottom, middle and
    ''' top. They are plain captions with no attached value, so the order in which a combo box lists
    ''' them is not set by these properties.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Ausrichtung - Links' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_Alignment_Left As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Ausrichtung - Rechts' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_Alignment_Right As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Ausrichtung - Unten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_Alignment_Bottom As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Ausrichtung - Mittig' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_Alignment_Middle As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Ausrichtung - Oben' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_Alignment_Top As String

    ''' <summary>
    ''' First of eight combo items for the image border style. The name suffixes Dotted, Dashed,
    ''' Solid, Double, Groove, Ridge, Inset and Outset match the CSS border-style keywords of the
    ''' same names, and the German Descriptions give the display wording, for example 'Gepunktet'
    ''' for Dotted.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Gepunktet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Dotted As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Gestrichelt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Dashed As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Fest' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Solid As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Doppelt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Double As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Rille' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Groove As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - Grat' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Ridge As String

    ''' <summary>
    ''' Inset and Outset are both described as 3D styles, inner and outer, so a translation needs to
    ''' keep those two captions distinct.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - 3D innen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Inset As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Combo-Box Items für 'HTML-Control - Bild-Auswahl - Rahmen-Art - 3D außen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmbitm_HTMLControl_Image_BorderStyle_Outset As String

    ''' <summary>
    ''' From here on, msg_ members are message texts. Their Description joins two strings with
    ''' vbCrLf, which is allowed because the attribute argument is a constant expression, so the
    ''' property grid shows the #return# placeholder hint on its own line. The property itself
    ''' stores the text as entered, with no placeholder replaced.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Nachricht für 'HTML-Control - Suche - Messagebox - Überschrift' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HTMLControl_Search_SearchHeadline As String

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Nachricht für 'HTML-Control - Suche - Suche abgeschlossen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HTMLControl_Search_SearchComplete As String

    ''' <summary>
    ''' Pairs with the search-complete message above: one text for a finished search and one for a
    ''' finished replace, with the same #return# line-break convention.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Nachricht für 'HTML-Control - Suche - Ersetzen abgeschlossen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HTMLControl_Search_ReplaceComplete As String

    ''' <summary>
    ''' Question text about importing an image into the base directory. Like the other messages it
    ''' uses #return# to mark line breaks, so translators should write the marker rather than a real
    ''' newline.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Nachricht für 'HTML-Control - Bild-Auswahl - Abfrage zum Iport nach Basis-Verzeichnis' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HTMLControl_Image_QuestionImportToBasePath As String

    ''' <summary>
    ''' Start of the RunningDelete_Postcode_City group: one TextType button, two Text labels
    ''' (headline and info) and five String messages for start, execute, question at the end,
    ''' rollback and completion. Only the button in this group uses TextType.
    ''' </summary>
    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningDelete_Postcode_City_Start As TextType

    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Postcode_City_Headline As Text

    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Postcode_City_Info As Text

    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Löschungen fortlaufend starten' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_City_Start As String

    ''' <summary>
    ''' This is the only city message whose Description offers #ds# in addition to #return#. #ds#
    ''' marks where the number of records belongs, as in a text like 'Es werden #ds# Orte gelöscht',
    ''' so a translation should keep the marker.
    ''' </summary>
    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Abfrage - Löschung vollziehen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_City_Execute As String

    ''' <summary>
    ''' Its Description calls it a question (Abfrage) about saving the running deletions, unlike the
    ''' plain notices around it. It sits between the execute message and the two outcome texts,
    ''' rollback and end.
    ''' </summary>
    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Löschungen fortlaufend - Löschungen speichern' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_City_QuestionEnd As String

    ''' <summary>
    ''' The rollback and end messages give the two outcomes of a running deletion, cancelled and
    ''' completed. Both use only the #return# placeholder.
    ''' </summary>
    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Löschungen fortlaufend - abgebrochen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_City_Rollback As String

    <Category("RunningDelete_Postcode_City")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Orte (Konstanten) - Löschungen fortlaufend - abgeschlossen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_City_End As String

    ''' <summary>
    ''' The RunningDelete_Postcode_Street group mirrors the city group member for member, with the
    ''' same property types, the same five message kinds and the same placeholders. Only the
    ''' City/Street part of the names, the Category and the Description wording differ.
    ''' </summary>
    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningDelete_Postcode_Street_Start As TextType

    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Postcode_Street_Headline As Text

    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Postcode_Street_Info As Text

    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Löschungen fortlaufend starten' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_Street_Start As String

    ''' <summary>
    ''' As with the city version, this is the only street message whose Description names the #ds#
    ''' record-count placeholder along with #return#.
    ''' </summary>
    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Abfrage - Löschung vollziehen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_Street_Execute As String

    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Löschungen fortlaufend - Löschungen speichern' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_Street_QuestionEnd As String

    ''' <summary>
    ''' The street rollback and end texts correspond to msg_RunningDelete_Postcode_City_Rollback and
    ''' _End and follow the same #return# convention.
    ''' </summary>
    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Löschungen fortlaufend - abgebrochen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_Street_Rollback As String

    <Category("RunningDelete_Postcode_Street")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Straßen (Konstanten) - Löschungen fortlaufend - abgeschlossen' ein." & vbCrLf &
                  "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Postcode_Street_End As String

    ''' <summary>
    ''' Start of the TicketType group. The button caption is TextType, the same type as the other
    ''' btn_ members, and the four labels that follow are Text.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ticket-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_TicketType As TextType

    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headline labels all have the same Description as one
    ''' another ('Überschrift der Auflistung'), so in a property grid only the property name tells
    ''' these three apart.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Headline_Register As Text

    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Headline_Search As Text

    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Headline_Selection As Text

    ''' <summary>
    ''' Although named after TicketType, this label is filed under the Workflow_Program category. A
    ''' property grid that groups by Category therefore lists it under Workflow_Program, not next to
    ''' the other TicketType captions.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Ticket - Abweichende Mailvorlagen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_MailTemplate_Headline As Text

End Class
