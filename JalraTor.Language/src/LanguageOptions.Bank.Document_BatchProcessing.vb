Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Each category name is a literal string, so the property editor groups entries
    ''' under that name. Every property is
    ''' Overridable, so a derived class can supply its own caption.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Besuchsadresse' an.")>
    Public Overridable Property ListViewItem_AddressCharacterVisitorAddress_1Normal As String
        Get
            ' The getter returns the backing member unchanged. An override that replaces this
            ' getter without calling MyBase no longer reads what the base setter stored.
            Return ListViewItem_AddressCharacterVisitorAddress_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores the value and raises no change event. A label that already shows
            ' the old caption keeps it until it reads the property again.
            ListViewItem_AddressCharacterVisitorAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter pass the value through without any check. Nothing or an empty string
    ''' is stored as given.
    ''' </summary>
    <Category("AddressCharacter")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Ansprechpartner' an.")>
    Public Overridable Property ListViewItem_AddressCharacterContactPersonAddress_1Normal As String
        Get
            ' This is the second of the two "AddressCharacter" entries. Both are String properties
            ' with an explicit backing member, unlike the auto-properties in the regions below.
            Return ListViewItem_AddressCharacterContactPersonAddress_1Normal_Private
        End Get
        Set(value As String)
            ' The value goes straight into its own backing member, so assigning this entry never
            ' touches the visitor-address caption above.
            ListViewItem_AddressCharacterContactPersonAddress_1Normal_Private = value
        End Set
    End Property

#Region "Document_BatchProcessing"
    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer write out the members of the
    ''' existing object rather than assigning a new object to the property. The object a button or
    ''' label entry points to is therefore the one that gets filled.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Stapelverarbeitung - Kopfeingabe - Weiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Document_BatchProcessing_Continue As TextType

    ''' <summary>
    ''' TextType holds two Text objects, Normal and Alternative, and each has a Text and a
    ''' TooltipText. One button entry therefore carries two captions and two tooltips.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Stapelverarbeitung - Import - Mobiles Gerät' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Document_BatchProcessing_ImportMobile As TextType

    ''' <summary>
    ''' The grid's collapsed row shows TextType.ToString. For example, with Normal ("Datei", "Aus
    ''' Datei importieren") and Alternative ("Import", "") the row reads "Datei ° Import ° Aus Datei
    ''' importieren ° ".
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Stapelverarbeitung - Import - Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Document_BatchProcessing_ImportFile As TextType

    ''' <summary>
    ''' A Text entry carries one caption and one tooltip, so a label has no alternative wording,
    ''' unlike the TextType buttons above. Its collapsed row reads "caption ° tooltip".
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Stapelverarbeitung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Document_BatchProcessing_Headline As Text

    ''' <summary>
    ''' This label and the text field entry txt_Document_BatchProcessing_Customer further down are
    ''' separate objects. Changing one leaves the other as it was.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Stapelverarbeitung - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Document_BatchProcessing_Customer As Text

    ''' <summary>
    ''' Like every Text in this class, this entry expands in the grid through
    ''' ExpandableObjectConverter. Text and TooltipText then appear as sub-entries under their own
    ''' categories.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Stapelverarbeitung - Kunde Lieferant-Kundennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Document_BatchProcessing_CustomerDistributorNumber As Text

    ''' <summary>
    ''' This label names the document-type choice, and the radio button entry
    ''' rad_Document_BatchProcessing_DocumentType_Order below offers one of its options.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Stapelverarbeitung - Belegart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Document_BatchProcessing_DocumentType As Text

    ''' <summary>
    ''' A text field entry has the same Text type as the labels, so it too carries a Text and a
    ''' TooltipText.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Stapelverarbeitung - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Document_BatchProcessing_Customer As Text

    ''' <summary>
    ''' Its description text is the same as that of the entry above. In the help pane only the
    ''' property name tells the two apart.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Stapelverarbeitung - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Document_BatchProcessing_CustomerDistributorNumber As Text

    ''' <summary>
    ''' The radio button gets a plain Text rather than a TextType, so it has a single caption and a
    ''' single tooltip.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Beleg-Stapelverarbeitung - Belegart - Auftrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Document_BatchProcessing_DocumentType_Order As Text

    ''' <summary>
    ''' The description is a concatenation with vbNewLine. This is allowed in an attribute because
    ''' vbNewLine is a constant, so the whole argument is still a compile-time constant. Replacing
    ''' it with Environment.NewLine would not compile here.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Stapelverarbeitung - Artikel - Doppelte Artikelerfassung' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Document_BatchProcessing_DoubleArticle As String

    ''' <summary>
    ''' Like the other msg entries, this is a plain String. A line break is written into it as the
    ''' #return# token that its description names.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Stapelverarbeitung - Import - Nachricht um Verbindung zu mobilen Gerät herzustellen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Document_BatchProcessing_ConnectingMobileDevice As String

    ''' <summary>
    ''' This is the last entry of the "Document_BatchProcessing" category, and it documents the same
    ''' single #return# token as the two messages above it.
    ''' </summary>
    <Category("Document_BatchProcessing")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Stapelverarbeitung - Import - Nachricht das kein Mobile-Center installiert wurde' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Document_BatchProcessing_NoMobileCenterInstalled As String

#End Region

#Region "Association"
    ''' <summary>
    ''' Auto-properties like this start as Nothing until something assigns them. Code that reads
    ''' them before that point gets Nothing.
    ''' </summary>
    <Category("Association")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verband - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Association_Matchcode As Text

    ''' <summary>
    ''' This entry shares the "Association" category with the label above, so the grid lists the
    ''' label and the text field under one heading.
    ''' </summary>
    <Category("Association")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verband - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Association_Matchcode As Text
#End Region

#Region "Bank"
    ''' <summary>
    ''' This button caption is the only TextType entry in the Bank region. All other Bank entries
    ''' are Text or String.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kreditinstitut' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Bank As TextType

    ''' <summary>
    ''' The Bank labels, text fields, list-view columns and messages all use the single category
    ''' string "Bank". A typo in any of them would move that entry under a separate heading.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Headline As Text

    ''' <summary>
    ''' This and the next three headline entries share one description text. Only the suffix
    ''' Register, Search, Selection or Interface tells them apart in the help pane.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Headline_Register As Text

    ''' <summary>
    ''' This headline is a separate Text object from the other three, so each heading can have its
    ''' own caption and tooltip.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Headline_Search As Text

    ''' <summary>
    ''' Because every headline property is Overridable, a derived class can replace this heading
    ''' alone and keep the other three.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Headline_Selection As Text

    ''' <summary>
    ''' The Interface headline goes with the interface entries below: the ReplicationInfo label, the
    ''' StateError message and the frm_Bank_Interface form caption.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Headline_Interface As Text

    ''' <summary>
    ''' The labels from Name through BIC each have a txt_Bank_ partner with the same stem further
    ''' down. A new field should add both members.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Name As Text

    ''' <summary>
    ''' The label pairs with txt_Bank_BankCode below and with the list-view column
    ''' lsv_clm_Bank_BankCode. All three are set independently.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Bankleitzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_BankCode As Text

    ''' <summary>
    ''' This label pairs with txt_Bank_PostCode and with the column lsv_clm_Bank_Postcode, whose
    ''' name differs in case only.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_PostCode As Text

    ''' <summary>
    ''' This label pairs with txt_Bank_City and with the column lsv_clm_Bank_City.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_City As Text

    ''' <summary>
    ''' The member is named State and its description says 'Land'. It pairs with txt_Bank_State, and
    ''' no list-view column shares its stem.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_State As Text

    ''' <summary>
    ''' This label pairs with txt_Bank_BIC and with the column lsv_clm_Bank_BIC.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - Bank Identifier Code (BIC)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_BIC As Text

    ''' <summary>
    ''' Unlike the labels above it, this Interface label has no txt_Bank_ partner.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Kreditinstitut - File-Info'' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Bank_Interface_ReplicationInfo As Text

    ''' <summary>
    ''' The text field entries from here to BIC mirror the labels above, one for one, in the same
    ''' order.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_Name As Text

    ''' <summary>
    ''' This is a separate Text object from lbl_Bank_BankCode, so the label and the field can carry
    ''' different tooltips.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Bankleitzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_BankCode As Text

    ''' <summary>
    ''' This text field pairs with lbl_Bank_PostCode, which has its own Text object and tooltip.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_PostCode As Text

    ''' <summary>
    ''' This text field pairs with lbl_Bank_City, which has its own Text object and tooltip.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_City As Text

    ''' <summary>
    ''' This text field pairs with lbl_Bank_State, which has its own Text object and tooltip.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Land' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_State As Text

    ''' <summary>
    ''' This is the last of the six text field entries. Each one matches a label of the same stem.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kreditinstitut - Bank Identifier Code (BIC)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Bank_BIC As Text

    ''' <summary>
    ''' The list view itself takes a Text object, while its columns further down are separate String
    ''' entries.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Kreditinstitut - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Bank As Text

    ''' <summary>
    ''' List-view column headers are plain String values rather than Text objects, so each column
    ''' holds only its caption.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - BLZ (Bankleitzahl)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Bank_BankCode As String

    ''' <summary>
    ''' Each column header is its own String member, so headers can be renamed one at a time without
    ''' touching the list view's Text object.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Bank_BankName As String

    ''' <summary>
    ''' The stem here is spelled Postcode, while the label and text field use PostCode. A search by
    ''' exact name finds only one of them.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - PLZ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Bank_Postcode As String

    ''' <summary>
    ''' This column header pairs with lbl_Bank_City and txt_Bank_City by stem.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Bank_City As String

    ''' <summary>
    ''' Five column headers are declared, from BankCode through BIC, and no column shares a stem
    ''' with the State entries.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kreditinstitut - BIC' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Bank_BIC As String

    ''' <summary>
    ''' Only the #return# token is documented for this message, so it carries no record details.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bank_Delete As String

    ''' <summary>
    ''' This message documents three tokens: #return# for a line break, #Zeit# for the deletion date
    ''' and time, and #Benutzer# for the user who deleted the record. Only the description names
    ''' them, so if the token spellings change, this text must be changed with them.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bank_Killed As String

    ''' <summary>
    ''' Like msg_Bank_Delete, this message documents only the #return# token, with no date or user
    ''' tokens.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bank_DoubleRecord As String

    ''' <summary>
    ''' This message is filed under the Bank category alongside the other interface entries, and its
    ''' only documented token is #return#.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Nachricht für 'Kreditinstitut - Kein Land zu identifizieren' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bank_Interface_StateError As String

    ''' <summary>
    ''' The form caption is a plain String, unlike the button and label entries around it.
    ''' </summary>
    <Category("Bank")>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'Kreditinstitut - Import (Abgleich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property frm_Bank_Interface As String
#End Region

#Region "BoilerPlate"
    ''' <summary>
    ''' This button caption uses TextType, like the other button entries.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Textbaustein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_BoilerPlate As TextType

    ''' <summary>
    ''' The BoilerPlate region uses the same pattern as Bank: a TextType button, then Text labels in
    ''' the "BoilerPlate" category.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_Headline As Text

    ''' <summary>
    ''' This is the last entry of the class part. Its description matches the listing headline text
    ''' used in the Bank region, with the subject changed.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BoilerPlate_Headline_Register As Text
#End Region

End Class
