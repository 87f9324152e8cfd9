' Declares overriding text properties of LanguageOptions_English for article variants, article
' variant notes, banks and currencies; each overrides a member that LanguageOptions declares as
' overridable. Most members are auto-implemented properties that hold whatever value is assigned
' and return it unchanged. Three message properties instead wrap explicit private fields. The
' Category, Description and DesignerSerializationVisibility attributes, brought into scope by this
' Imports, only shape how a property grid groups, explains and serializes the members, and they
' change no runtime value.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Variant"

    ''' <summary>
    ''' Category groups this member under "Article_Variant" in a property grid. Only the first four
    ''' properties of this region use that category; the VariantNote region below uses
    ''' "Article_VariantNote". Content visibility tells a designer serializer to write the value's
    ''' contents rather than a reference to it. As an auto-implemented String, the column caption
    ''' stays Nothing until it is assigned.
    ''' </summary>
    <Category("Article_Variant"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Aktiv' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Variant_Active As String

    ''' <summary>
    ''' Unlike its neighbours, this property carries no DesignerSerializationVisibility attribute,
    ''' so the default Visible setting applies. Grouping and help text still come from Category and
    ''' Description.
    ''' </summary>
    <Category("Article_Variant"),
    Description("Hier geben Sie einen Text für 'Artikel - Variante - Anzahl der Varianten' an.")>
    Public Overrides Property des_Article_Variant_Count As String

    ''' <summary>
    ''' The Description is joined with vbNewLine, so the property grid shows the placeholder hint on
    ''' its own line. The hint asks whoever edits the text to write #return# where the question
    ''' needs a line break. The auto-implemented accessor stores the token literally and performs no
    ''' substitution itself.
    ''' </summary>
    <Category("Article_Variant"),
    Description("Hier geben Sie die Frage für 'Artikel - Variante - Löschen der ausgewähten Artikel-Variante' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Variant_Delete As String

    ''' <summary>
    ''' Follows the same pattern as the delete question above: a String message with #return# as the
    ''' documented break token, stored verbatim by the auto-implemented accessor.
    ''' </summary>
    <Category("Article_Variant"),
    Description("Hier geben Sie die Frage für 'Artikel - Variante - ungültige Auswahl von Variant-Arten' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Variant_NoValidSelection As String

#End Region

#Region "VariantNote"

    ''' <summary>
    ''' Button captions here are typed TextType, while labels and text boxes below use Text. With
    ''' Content visibility, a designer serializes the members inside these objects instead of
    ''' replacing the object reference.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Variant-Merkmal' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_VariantNote As TextType

    ''' <summary>
    ''' Label, text box and list column members in this region differ only by type and description.
    ''' Each auto-property simply stores what it is given and returns it.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Überschrift' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_VariantNote_Headline As Text

    ''' <summary>
    ''' The register headline is a separate property from lbl_Article_VariantNote_Headline, so the
    ''' list heading and the form heading can carry different text.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_VariantNote_Headline_Register As Text

    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Varianten-Satz' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_VariantNote_VariantType As Text

    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Variante' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_VariantNote_Variant As Text

    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variant-Merkmal - Info' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_VariantNote_Info As Text

    ''' <summary>
    ''' The text box captions reuse the label names (VariantType, Variant, Info) but are separate
    ''' Text objects, so a label and its matching text box can hold different wording.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Varianten-Satz' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_VariantNote_VariantType As Text

    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Variante' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_VariantNote_Variant As Text

    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variant-Merkmal - Info' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_VariantNote_Info As Text

    ''' <summary>
    ''' This list column caption is a plain String, like the other lsv_clm_ members, rather than a
    ''' Text object.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variant-Merkmal - Info' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_VariantNote_Info As String

    ''' <summary>
    ''' These three fields back the message properties below. They start as Nothing, so each getter
    ''' returns Nothing until its setter has run at least once.
    ''' </summary>
    Private Message_ArticleVariantNoteDelete_Private As String
    Private Message_ArticleVariantNoteRecordKilled_Private As String
    Private Message_ArticleVariantNoteDoubleRecord_Private As String

    ''' <summary>
    ''' An explicit Get/Set over a private field behaves the same as the auto-properties around it.
    ''' This property also lacks a DesignerSerializationVisibility attribute, so the default
    ''' serialization setting applies.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Nachricht für das Löschen von Artikel - Variant-Merkmal Informationen ein.")>
    Public Overrides Property Message_ArticleVariantNoteDelete As String
        Get
            ' Returns the stored field unchanged; no fallback text and no placeholder handling
            ' happen here.
            Return Message_ArticleVariantNoteDelete_Private
        End Get
        Set(value As String)
            ' Overwrites any earlier value, including with Nothing, without validation.
            Message_ArticleVariantNoteDelete_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The description lists three tokens: #return# for a line break, #Zeit# for the deletion date
    ''' and time, and #Benutzer# for the user who deleted the record. The stored string keeps these
    ''' tokens exactly as written.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Nachricht ein, das der Datensatz bereits von einem anderen Benutzer gelöscht wurde." & vbNewLine &
                "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    Public Overrides Property Message_ArticleVariantNoteRecordKilled As String
        Get
            ' Reads the field written by the setter below, so the value is whatever was last
            ' assigned, or Nothing.
            Return Message_ArticleVariantNoteRecordKilled_Private
        End Get
        Set(value As String)
            Message_ArticleVariantNoteRecordKilled_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by Message_ArticleVariantNoteDoubleRecord_Private, with the same plain read and write
    ''' as the two message properties above it. No placeholder is documented for this message.
    ''' </summary>
    <Category("Article_VariantNote"),
    Description("Hier geben Sie die Nachricht ein, dass die Variant-Merkmal Information für den Artikel bereits im System vorhanden ist.")>
    Public Overrides Property Message_ArticleVariantNoteDoubleRecord As String
        Get
            Return Message_ArticleVariantNoteDoubleRecord_Private
        End Get
        Set(value As String)
            ' Assigning a new text replaces the old one outright; nothing is appended or merged.
            Message_ArticleVariantNoteDoubleRecord_Private = value
        End Set
    End Property

#End Region

#Region "Bank"

    ''' <summary>
    ''' The Bank members follow the Article_VariantNote scheme: a TextType button, Text labels and
    ''' text boxes, and String list columns and messages, all grouped under "Bank" in a property
    ''' grid.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kreditinstitut' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Bank As TextType

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Headline As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Headline_Register As Text

    ''' <summary>
    ''' The search, selection and interface headlines are separate properties from the register
    ''' headline, so each can hold its own caption even though their descriptions share the same
    ''' wording.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Headline_Search As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Headline_Selection As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Headline_Interface As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Name' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Name As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Bankleitzahl' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_BankCode As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - PLZ' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_PostCode As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Ort' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_City As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Land' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_State As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Bank Identifier Code (BIC)' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_BIC As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - File-Info'' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Bank_Interface_ReplicationInfo As Text

    ''' <summary>
    ''' The text box members mirror the label members above, one for one: name, bank code, post
    ''' code, city, state and BIC. Each pair holds two independent Text values.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Name' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_Name As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Bankleitzahl' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_BankCode As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - PLZ' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_PostCode As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Ort' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_City As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Land' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_State As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Bank Identifier Code (BIC)' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Bank_BIC As Text

    ''' <summary>
    ''' The list view itself is typed Text, while its columns below are plain Strings holding only a
    ''' caption.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View für 'Kreditinstitut - Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Bank As Text

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - BLZ (Bankleitzahl)' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bank_BankCode As String

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - Name' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bank_BankName As String

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - PLZ' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bank_Postcode As String

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - Ort' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bank_City As String

    <Category("Bank"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - BIC' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bank_BIC As String

    ''' <summary>
    ''' This is the delete confirmation text, and #return# is the only token its description offers.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Löschen' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bank_Delete As String

    ''' <summary>
    ''' Documents the same three tokens as Message_ArticleVariantNoteRecordKilled: #return#, #Zeit#
    ''' and #Benutzer#. They are stored literally in the string.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Bereits Gelöscht' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bank_Killed As String

    <Category("Bank"),
    Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bank_DoubleRecord As String

    ''' <summary>
    ''' Per its description, this message is for the case where no country can be identified during
    ''' the bank interface. Only #return# is documented for it.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Kein Land zu identifizieren' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch"),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bank_Interface_StateError As String

    ''' <summary>
    ''' This is a String described as the form description for the bank import, unlike the
    ''' Text-typed labels around it.
    ''' </summary>
    <Category("Bank"),
    Description("Hier geben Sie die Beschreibung eines Forms für 'Kreditinstitut - Import (Abgleich)' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_Bank_Interface As String

#End Region

#Region "Currency"

    ''' <summary>
    ''' The Currency region reuses the Bank headline layout: a TextType button plus Text headlines
    ''' for the main, register, search and selection views. All of them are grouped under
    ''' "Currency".
    ''' </summary>
    <Category("Currency"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Währung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Currency As TextType

    <Category("Currency"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Headline As Text

    <Category("Currency"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Headline_Register As Text

    ''' <summary>
    ''' The search headline is a separate auto-property from the register headline, so the two can
    ''' differ even though their descriptions match.
    ''' </summary>
    <Category("Currency"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Headline_Search As Text

    ''' <summary>
    ''' The selection headline completes the set and, like the others, holds its type's default
    ''' value until it is assigned.
    ''' </summary>
    <Category("Currency"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Überschrift der Auflistung' ein."),
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Headline_Selection As Text

#End Region

End Class
