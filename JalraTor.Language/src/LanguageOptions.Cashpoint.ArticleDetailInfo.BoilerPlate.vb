' Declares translatable captions and messages as settable properties on the partial
' LanguageOptions class. They cover the boiler-plate text screens and several cashpoint dialogs.
' Each property has a Category, which groups it in a PropertyGrid, and a German Description shown
' there as help. The boiler-plate members also set DesignerSerializationVisibility.Content. No
' member has logic or an initializer, so every value stays Nothing until a caller or deserializer
' assigns it, and the Implements clause applies to the whole class across all its partial
' declarations.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.CodeDom.Compiler
Imports System.Runtime.Versioning

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Category strings must match exactly, including case, for properties to share one
    ''' PropertyGrid group; any other spelling opens a separate group. With Content serialization,
    ''' designer-generated code sets the members of the Text object held here rather than assigning
    ''' a new object to the property.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_Headline_Search As Text

    ''' <summary>
    ''' Uses the same description wording as the property above, so in a PropertyGrid the two are
    ''' told apart only by their names.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_Headline_Selection As Text

    ''' <summary>
    ''' The label, text-box and list-view members are typed Text, so the designer serializes their
    ''' nested members. The list-view column header further down is a plain String instead.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - MatchCode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_MatchCode As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_Text As Text

    ''' <summary>
    ''' The txt_ members hold text-box captions for the same two fields, MatchCode and Text, that
    ''' the lbl_ members label. Nothing in code links the pairs, so renaming one side leaves the
    ''' other unchanged.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Textbaustein - MatchCode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_BoilerPlate_MatchCode As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Textbaustein - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_BoilerPlate_Text As Text

    ''' <summary>
    ''' Typed Text like the label and text-box members, so it is serialized the same way, member by
    ''' member.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Textbaustein - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_BoilerPlate As Text

    ''' <summary>
    ''' Typed String while the list view above is Text, so this column caption is a single string
    ''' rather than an object with its own members.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Textbaustein - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_BoilerPlate_Matchcode As String

    ''' <summary>
    ''' The Description argument joins constants with vbCrLf, which is itself a constant, so the
    ''' expression is valid as an attribute argument and shows as two lines in the help pane. The
    ''' #return# token is stored verbatim; nothing in this class turns it into a line break.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Löschen' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BoilerPlate_Delete As String

    ''' <summary>
    ''' The description lists three tokens for this message: #return#, #Zeit# and #Benutzer#. The
    ''' property does no parsing and cannot flag a misspelled token, so translations should copy
    ''' each token character for character.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Bereits Gelöscht' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BoilerPlate_Killed As String

    ''' <summary>
    ''' As with the delete message, #return# is the only token documented for this text, and it is
    ''' kept as literal text.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Bereits Vorhanden' ein." & vbCrLf &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BoilerPlate_DoubleRecord As String


    ''' <summary>
    ''' From here on the Cashpoint members omit DesignerSerializationVisibility, so the default
    ''' Visible setting applies and the designer serializes each string value itself.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie den Programmnamen an.")>
    Public Overridable Property Cashpoint_ProgramName As String

    ''' <summary>
    ''' Callers get Nothing, not an empty string, until a value is assigned, because the
    ''' auto-property has no initializer.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Meldung für noch nicht umgesetzte Funktionen ein.")>
    Public Overridable Property Cashpoint_FunctionNotReady As String

    ''' <summary>
    ''' The Cashpoint names follow the pattern Cashpoint_&lt;dialog&gt;_&lt;element&gt;, with the
    ''' dialog part matching the name quoted in the description. That shared prefix keeps each
    ''' dialog's entries together when the PropertyGrid sorts alphabetically within the category.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'AgentSelection' an.")>
    Public Overridable Property Cashpoint_AgentSelection_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Kein Vertreter' für 'AgentSelection' an.")>
    Public Overridable Property Cashpoint_AgentSelection_NoAgent As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'AgentSelection' an.")>
    Public Overridable Property Cashpoint_AgentSelection_Cancel As String


    ''' <summary>
    ''' Starts the ArticleDetailInfo entries. They are the headline, the captions for each article
    ''' field, the waiting and empty-image texts, and two button captions.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionArtNr As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionMatchcode As String

    ''' <summary>
    ''' The five CaptionDescriptionN properties match one-to-one the Bez1 to Bez5 fields named in
    ''' their descriptions, so another field needs another property here.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bez1 Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDescription1 As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bez2 Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDescription2 As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bez3 Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDescription3 As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bez4 Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDescription4 As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bez5 Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDescription5 As String

    ''' <summary>
    ''' Distributor and DistributorArtNr are separate captions, one for the Lieferant field and one
    ''' for the LieferantArtNr field named in the descriptions.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Lieferant Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDistributor As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines LieferantArtNr Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_CaptionDistributorArtNr As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bitte warten Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_PleaseWait As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Keine Bilder vorhanden Label-Feldes für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_NoImages As String

    ''' <summary>
    ''' The description places this text on the 'Speichern' button, so this property name and that
    ''' button role differ.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Schliessen' für 'ArticleDetailInfo' an.")>
    Public Overridable Property Cashpoint_ArticleDetailInfo_Close As String

    ''' <summary>
    ''' ArticleVariantSelection keeps its own ArtNr and Matchcode captions instead of reusing the
    ''' ArticleDetailInfo ones, so changing one dialog's wording leaves the other as it is.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'ArticleVariantSelection' an.")>
    Public Overridable Property Cashpoint_ArticleVariantSelection_CaptionArtNr As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'ArticleVariantSelection' an.")>
    Public Overridable Property Cashpoint_ArticleVariantSelection_CaptionMatchcode As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'ArticleVariantSelection' an.")>
    Public Overridable Property Cashpoint_ArticleVariantSelection_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'ArticleVariantSelection' an.")>
    Public Overridable Property Cashpoint_ArticleVariantSelection_Cancel As String

    ''' <summary>
    ''' Barcode, VersionInfo and MsgBox each get a headline plus button captions, following the same
    ''' naming pattern.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Barcode' an.")>
    Public Overridable Property Cashpoint_Barcode_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'Barcode' an.")>
    Public Overridable Property Cashpoint_Barcode_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Barcode' an.")>
    Public Overridable Property Cashpoint_Barcode_Cancel As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Versionsinfo' an.")>
    Public Overridable Property Cashpoint_VersionInfo_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'VersionInfo' an.")>
    Public Overridable Property Cashpoint_VersionInfo_OK As String

    ''' <summary>
    ''' Per its description, this caption belongs to the 'Versionshistorie' button, although the
    ''' property name ends in Info.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Versionshistorie' für 'VersionInfo' an.")>
    Public Overridable Property Cashpoint_VersionInfo_Info As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'MsgBox' an.")>
    Public Overridable Property Cashpoint_MsgBox_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'MsgBox' an.")>
    Public Overridable Property Cashpoint_MsgBox_OK As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'MsgBox' an.")>
    Public Overridable Property Cashpoint_MsgBox_No As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'MsgBox' an.")>
    Public Overridable Property Cashpoint_MsgBox_Cancel As String

    ''' <summary>
    ''' Starts the CustomerDetailInfo entries. They cover the headline, field captions, the waiting,
    ''' empty-result and cancelled-search texts, and three buttons.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_Headline As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Artikel-Nummer Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_CaptionCustNr As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Matchcode Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_CaptionMatchcode As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Ereignisse Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_CaptionEvents As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bitte warten Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_PleaseWait As String

    ''' <summary>
    ''' Only the caption text is stored here; this class neither computes nor inserts a position
    ''' count.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Positionen Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_PositionCount As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Keine Einträge Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_NoResult As String

    ''' <summary>
    ''' Separate NoResult and SearchCanceled texts give an empty search and an aborted search
    ''' distinct wording, each settable independently.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Suche Abgebrochen Label-Feldes für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_SearchCanceled As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Button 'Abbrechen' für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_Cancel As String

    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_OK As String

    ''' <summary>
    ''' The description places this text on the 'Zurück' button; the property name reflects
    ''' returning to a list.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Zurück' für 'CustomerDetailInfo' an.")>
    Public Overridable Property Cashpoint_CustomerDetailInfo_BackToList As String

    ''' <summary>
    ''' Its dialog part, CurrentValues, differs from the control name ctrlCurrentValues given in the
    ''' description, so a prefix search on the control name will not find this property.
    ''' </summary>
    <Category("Cashpoint")>
    <Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_CurrentValue As String

End Class
