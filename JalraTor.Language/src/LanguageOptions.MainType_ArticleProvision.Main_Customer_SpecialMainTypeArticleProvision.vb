' Declares one part of the partial LanguageOptions class: the editable captions and messages for
' the article-type provision master-data screen and for the customer special-provision screen.
' Every entry is an auto-implemented Overridable property with no logic of its own, so a value is
' returned exactly as it was last assigned. The System.ComponentModel attributes only affect how a
' property grid or designer presents and persists them: Category picks the group heading,
' Description supplies the German help text shown to whoever edits the texts, and
' DesignerSerializationVisibility.Content asks the designer to serialize each value's contents. No
' property reads another, so they can be assigned in any order.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main Type Article Provision / Haupt Stammsatz Art Artikel Provision"

    ''' <summary>
    ''' Labels, text fields and the list view itself are typed as Text, while list-view column
    ''' headers and messages are plain String, so code that fills these captions must match the
    ''' declared type of each property rather than assume one type for the whole region.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Artikel-Art Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_ArticleType As Text
    ''' <summary>
    ''' Shares the 'MainType_ArticleProvision' category with the other labels, so a categorised
    ''' property grid lists it in the same group, sorted alphabetically by name rather than in
    ''' declaration order.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_PriceCategory As Text
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_DocumentNote As Text
    ''' <summary>
    ''' The standard provision is split into three labels here, one for the agency and one each for
    ''' agent 1 and agent 2, each with its own property.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Agentur - Standard-Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agency_ProvisionStandard As Text
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Vertreter 1 - Standard-Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agent_Provision1Standard As Text
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision Vertreter 2 - Standard-Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agent_Provision2Standard As Text
    ''' <summary>
    ''' This category string ends with an underscore, so the four headline properties starting here
    ''' form a separate group in a categorised property grid instead of joining
    ''' 'MainType_ArticleProvision'.
    ''' </summary>
    <Category("MainType_ArticleProvision_")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Staffel - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Scale_Headline As Text
    <Category("MainType_ArticleProvision_")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Agentur - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agency_Provision_Headline As Text
    ''' <summary>
    ''' Headlines for agent 1 and agent 2 mirror the agency headline above and sit in the same
    ''' underscore-suffixed category.
    ''' </summary>
    <Category("MainType_ArticleProvision_")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 1 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agent_Provision1_Headline As Text
    <Category("MainType_ArticleProvision_")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 2 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainType_ArticleProvision_Agent_Provision2_Headline As Text
    ''' <summary>
    ''' The txt_ properties use the same category as the lbl_ properties above, so the grid shows
    ''' labels and text fields of this screen together in one group.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des LabTextfeldesels für 'Stammsatz-Art - Artikel-Art - Provision - Artikel-Art Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleProvision_ArticleType As Text
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleProvision_PriceCategory As Text
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleProvision_DocumentNote As Text
    ''' <summary>
    ''' Unlike the labels, there is a single standard-provision text-field entry rather than one
    ''' each for agency, agent 1 and agent 2.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Art - Artikel-Art - Provision - Standard-Provision' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_MainType_ArticleProvision_ProvisionStandard As Text
    ''' <summary>
    ''' Caption of the list view itself, typed as Text like the labels; its column headers below are
    ''' plain String.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Stammsatz-Art - Artikel-Art - Provision - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_MainType_ArticleProvision As Text
    ''' <summary>
    ''' Per its description this column shows the article-type matchcode, even though the property
    ''' name ends in MainType.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Matchcode der Artikel-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleProvision_MainType As String
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Preiskategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleProvision_PriceCategory As String
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainType_ArticleProvision_DocumentNote As String
    ''' <summary>
    ''' Each of the three provision columns gets its own category string, so each shows up as a
    ''' separate single-entry group in a categorised grid rather than under
    ''' 'MainType_ArticleProvision'.
    ''' </summary>
    <Category("Main_Type_ArticleProvision_Agency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Agentur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Type_ArticleProvision_Agency_Provision As String
    ''' <summary>
    ''' Agent 1 provision column; its category differs from agent 2's only by the trailing digit.
    ''' </summary>
    <Category("Main_Type_ArticleProvision_Agent1")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Type_ArticleProvision_Agent1_Provision As String
    <Category("Main_Type_ArticleProvision_Agent2")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Art - Artikel-Art - Provision - Provision Vertreter 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Type_ArticleProvision_Agent2_Provision As String

    ''' <summary>
    ''' Holds a raw message template; per the description, #return# marks a line break, and this
    ''' property performs no replacement, so whatever displays the message has to substitute the
    ''' token.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleProvision_Delete As String
    ''' <summary>
    ''' Template for a record that has already been deleted; the description lists #return#, #Zeit#
    ''' for the deletion date and time and #Benutzer# for the deleting user as tokens an editor may
    ''' put into the text.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleProvision_Killed As String
    ''' <summary>
    ''' Message used for an invalid price-category selection; stored as plain String like the other
    ''' messages and returned unchanged.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Ungültige Preiskategorie' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleProvision_InvalidPriceCategorySelection As String
    ''' <summary>
    ''' Message used for an invalid document-note selection, the counterpart of the price-category
    ''' message above.
    ''' </summary>
    <Category("MainType_ArticleProvision")>
    <Description("Hier geben Sie die Nachricht für 'Stammsatz-Art - Artikel-Art - Provision - Ungültiges Beleg-Merkmals' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MainType_ArticleProvision_InvalidDocumentNoteSelection As String

#End Region

#Region "Main Customer - Customer Main Type Article SpecialProvision"

    ''' <summary>
    ''' Button captions in this region are typed as TextType, a third type besides Text and String,
    ''' so they cannot be assigned from the label properties without a conversion.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderprovision Agentur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialMainTypeArticleProvision_Agency As TextType
    ''' <summary>
    ''' Agent button caption, the counterpart of the agency button above in the same category.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderprovision Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialMainTypeArticleProvision_Agent As TextType
    ''' <summary>
    ''' Caption for the button that, per its description, shows purchase-price information for the
    ''' selected article.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderprovision Agentur - E.K. Information des ausgewählten Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialMainTypeArticleProvision_BaseInfo As TextType


    ''' <summary>
    ''' This property and the _Register variant below carry the same Description text, so someone
    ''' editing in the property grid can tell them apart only by property name.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Agentur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agency_Headline As Text
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Agentur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agency_Headline_Register As Text
    ''' <summary>
    ''' Agent headline and its _Register variant repeat the agency pair above with identical
    ''' descriptions.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent_Headline As Text
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent_Headline_Register As Text
    ''' <summary>
    ''' Per its description this label names the article type, although the property name ends in
    ''' MainType.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision - Artikel-Type' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_MainType As Text
    ''' <summary>
    ''' Label for the provision information area of the customer special-provision screen.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision - Provisioninfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Info As Text
    ''' <summary>
    ''' Document-note label for the customer screen, separate from the document-note label of the
    ''' master-data screen in the region above.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_DocumentNote As Text
    ''' <summary>
    ''' Label for the customer's own agency special provision; the two agent labels that follow
    ''' cover agent 1 and agent 2.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Agentur - Sonderprovision Agentur des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agency_Provision As Text
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Vertreter - Sonderprovision Vertreter 1 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent1_Provision As Text
    ''' <summary>
    ''' Agent 2 label; no agent-specific scale label exists in this region, only the agency one at
    ''' the end.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Vertreter - Sonderprovision Vertreter 2 des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent2_Provision As Text
    ''' <summary>
    ''' Label for the quantity from which a provision applies, per its description.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Agentur - Provision gültig ab Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_MainScale As Text
    ''' <summary>
    ''' Label for the agency's scale provision; it shares the customer special-provision category
    ''' with every other property in this region.
    ''' </summary>
    <Category("Main_Customer_SpecialMainTypeArticleProvision")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderprovision Agentur - Staffel-Provision Agentur' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agency_MainScaleProvision As Text

#End Region

End Class
