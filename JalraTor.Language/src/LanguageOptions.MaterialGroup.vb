' Declares one part of the LanguageOptions class: auto-implemented, overridable properties that
' hold captions, column headers, status texts and messages for the material-group screens, plus a
' few user additional-info entries and one menu entry. No logic runs here. Each value is whatever
' an instance or a derived class assigns, and Nothing until then. Every property carries three
' System.ComponentModel attributes. Category picks the group a PropertyGrid lists it under,
' Description supplies the help text shown for the selected entry, and
' DesignerSerializationVisibility.Content tells the designer serializer to write out the contents
' of the property's value. This Imports line lets those attributes be written without the
' namespace prefix.
Imports System.ComponentModel

#Region "LanguageOptions"
Partial Public Class LanguageOptions
    ' hier wird das Interface 'implementiert'
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Like every property in this part, this one has no initializer, so it reads Nothing until
    ''' something assigns it. Overridable lets a class deriving from LanguageOptions replace the
    ''' accessors, for example to return its own language's caption. The Implements clause above
    ''' applies to the whole LanguageOptions type, because all Partial declarations merge into one
    ''' class.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_OtherInfo2 As Text

    ''' <summary>
    ''' In its default categorized, alphabetical view, a PropertyGrid orders entries inside
    ''' Main_User_AdditionalInfo by name, not by their order in this file. OtherInfo3 therefore
    ''' appears after OtherInfo2 wherever either is declared.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Sonstige Informationen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_OtherInfo3 As Text

    ''' <summary>
    ''' Typed Text like the two entries above. The msg_ entries below are plain String, so code
    ''' reading captions from this group deals with two different value types.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Kostenstelle' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_CostCentre As Text

    ''' <summary>
    ''' This property carries the category Main_User_AdditionalInfo, so the grid lists it in that
    ''' group beside the Main_User_AdditionalInfo fields around it. Changing the string
    ''' moves it between groups.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter-Zusatzinformation - Zwei Faktor Authentifizierung - Mailadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_User_AdditionalInfo_TFAMailAddress As Text

    ''' <summary>
    ''' The Description is two literals joined with &amp; and vbCrLf. That is a constant expression,
    ''' so it is allowed as an attribute argument, and the help pane shows the placeholder note on
    ''' its own line. The note names #return# as the break marker, so a stored message is meant to
    ''' hold that marker instead of a literal newline. Nothing in this class performs the
    ''' substitution.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Nachricht für 'Mitarbeiter-Zusatzinformation - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_User_AdditionalInfo_Delete As String

    ''' <summary>
    ''' Its Category is Main_User_AdditionalInfo, so a grid lists it with the additional-info
    ''' entries even though its Description concerns an existing employee number. Placement follows
    ''' the attribute alone.
    ''' </summary>
    <Category("Main_User_AdditionalInfo"), Description("Hier geben Sie die Nachricht für 'Mitarbeiter-Nummer - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_User_AdditionalInfo_DoubleRecord_UserNumber As String

    ''' <summary>
    ''' Starts the MaterialGroup category. The btn_ entries are typed TextType, while the lbl_ and
    ''' txt_ entries use Text, so code that reads a button caption handles a different type than
    ''' code reading a label.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MaterialGroup As TextType

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MaterialGroup_Structure As TextType

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle aktivieren' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MaterialGroup_Structure_ActivateAll As TextType

    ''' <summary>
    ''' Paired with ActivateAll above. Both are separate properties, so each needs its own value,
    ''' and either left unset reads Nothing.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppe - Struktur - alle deaktivieren' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MaterialGroup_Structure_ActivateNone As TextType

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Headline As Text

    ''' <summary>
    ''' Register, Search and Selection share one Description string, so the grid's help pane reads
    ''' the same for all three. Only their property names tell them apart.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Headline_Register As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Headline_Search As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Headline_Selection As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Matchcode As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Nummer/Kurzbezeichnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Number As Text

    ''' <summary>
    ''' The member name is lbl_MaterialGroup_Descrption, exactly as written, and the same form is
    ''' used by txt_MaterialGroup_Descrption below. Code or serialized content that refers to either
    ''' by name must use that exact form, so renaming one breaks those references.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Descrption As Text

    ''' <summary>
    ''' A single label caption here sits beside three text-field captions below (Inland, Overseas,
    ''' Europe), which carry the same Description and differ only in name.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - FiBu-Konten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_FASAccount As Text

    ''' <summary>
    ''' Heads the block of four shop colour captions that follows: back colour, fore colour, and an
    ''' alternative of each.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Warengruppe - Shop - Farbgestaltung - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Shop_Color_Headline As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Shop_BackColor As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Shop_ForeColor As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Hintergrundfarbe alternativ' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Shop_BackColorAlternative As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Shop - Farbgestaltung - Schriftfarbe alternativ' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Shop_ForeColorAlternative As Text

    ''' <summary>
    ''' The five image captions are separate numbered properties, not an indexed collection.
    ''' Supporting another image means declaring another property, and code that picks one by number
    ''' must map the number to the matching member itself.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 1' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Image1 As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 2' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Image2 As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 3' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Image3 As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 4' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Image4 As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Labels für 'Warengruppe - Bild 5' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MaterialGroup_Image5 As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_Matchcode As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Nummer/Kurzbezeichnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_Number As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - Beschreibung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_Descrption As Text

    ''' <summary>
    ''' Inland, Overseas and Europe each hold an independent value. Setting one does not fill the
    ''' others.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_FASAccount_Inland As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_FASAccount_Overseas As Text

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Warengruppe - FiBu-Konten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MaterialGroup_FASAccount_Europe As Text

    ''' <summary>
    ''' The list-view caption is typed Text, while the lsv_clm_ column headers below are plain
    ''' String.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View für 'Warengruppe - Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MaterialGroup As Text

    ''' <summary>
    ''' The five lsv_clm_ column headers are independent strings. A header left unassigned reads
    ''' Nothing, not an empty string.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Matchcode' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MaterialGroup_Matchcode As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Nummer / Kurzbezeichnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MaterialGroup_Number As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Hierarchie' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MaterialGroup_Hierarchy As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shop' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MaterialGroup_Shop As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Warengruppe - Shopanzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MaterialGroup_ShopShow As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Nachricht für 'Warengruppe - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MaterialGroup_Delete As String

    ''' <summary>
    ''' Its Description names three placeholders: #return# for a line break, #Zeit# for the deletion
    ''' date and time, and #Benutzer# for the user who deleted the record. A translated message
    ''' should keep those markers exactly as written so whatever fills them can still find them.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Nachricht für 'Warengruppe - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MaterialGroup_Killed As String

    ''' <summary>
    ''' Uses the same #return# convention as the other msg_ entries. The Description's second line
    ''' is added with vbCrLf at compile time.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Nachricht für 'Warengruppe - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MaterialGroup_DoubleRecord As String

#Region "Sonstiges"

#Region "MaterialGroup"

    ''' <summary>
    ''' The #Region blocks only fold code in the editor and have no effect at run time. Grid
    ''' grouping comes solely from Category, so these three entries join the MaterialGroup group
    ''' above. All three carry the same Description text.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_MaterialGroup_State_LoadingStructure As String

    ''' <summary>
    ''' Because the property is auto-implemented, no validation runs on assignment. Any string set
    ''' here, including Nothing, is returned unchanged, and nothing in this class checks it against
    ''' the property below.
    ''' </summary>
    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_MaterialGroup_State_LoadingDatasetsPercent_FormatString As String

    <Category("MaterialGroup"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_MaterialGroup_State_LoadingDatasetsPercent As String

#End Region


#End Region

#Region "Menüs"

#Region "MaterialGroup"

    ''' <summary>
    ''' Although it sits inside the MaterialGroup region, its Category is Menu, so a PropertyGrid
    ''' lists it under Menu rather than with the MaterialGroup entries. It is the only entry in this
    ''' part typed Menu.
    ''' </summary>
    <Category("Menu"), Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Transferiere die gesamte Struktur zu Shop...' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_MaterialGroup_Structure_TransferAll As Menu

#End Region


#End Region
End Class
#End Region
