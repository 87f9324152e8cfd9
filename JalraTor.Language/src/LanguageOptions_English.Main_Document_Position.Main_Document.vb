' Supplies the English captions, headings and messages for document screens: menu commands on a
' document position, the automatic-transfer checkboxes, the serial-number capture dialog and the
' labels and text fields of position editing. Each member is an auto-implemented override of a
' LanguageOptions property and holds whatever value is assigned to it, with no logic of its own.
' The Category attribute sets the group a PropertyGrid shows the member under, and Description
' supplies the German help text shown beneath the grid. DesignerSerializationVisibility.Content
' tells the designer serializer to write out the contents of the Text and TextType objects rather
' than a reference to them. No state is shared between members and no call order applies.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' Caption for the menu command that turns a contingency item back into a normal position, per
    ''' its Description; it pairs with the next property, which converts the other way, so the two
    ''' should be worded as opposites.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Eventual-Position' in 'Normal-Position' ändern' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_ChangePositionCharacter_ToPosition As Text

    ''' <summary>
    ''' Caption for the reverse conversion, from a normal position to a contingency item, kept in
    ''' the same Main_Document grid group as its counterpart above.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Normal-Position' in 'Eventual-Position' ändern' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_ChangePositionCharacter_ToContingencyItem As Text

    ''' <summary>
    ''' Menu caption for only viewing the serial numbers of a position, as distinct from the editing
    ''' entry that follows.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummern anzeigen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_ShowSerialNumber As Text

    ''' <summary>
    ''' Menu caption for editing the serial numbers of a position, the editable counterpart of the
    ''' display entry above.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummern bearbeiten' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_EditSerialNumber As Text

    ''' <summary>
    ''' Menu caption for printing a serial-number label, which is separate from the article label
    ''' entry below.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Seriennummer-Etikett drucken' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_PrintSerialNumberLabel As Text

    ''' <summary>
    ''' Menu caption for printing an article label for the position, as opposed to a label per
    ''' serial number.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines Menü für 'Beleg - Position - Artikel-Etikett drucken' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Main_Document_Position_PrintArticleLabel As Text

    ''' <summary>
    ''' Per its Description, this is a checkbox caption, not a menu caption, for automatically
    ''' transferring the document into a delivery note. It still sits in the Main_Document grid
    ''' group alongside the menu entries.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Lieferschein' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_LinkDelivery As Text

    ''' <summary>
    ''' Checkbox caption for automatically transferring the document into a bill; it is one of three
    ''' sibling transfer checkboxes.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Rechnung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_LinkBill As Text

    ''' <summary>
    ''' Checkbox caption whose Description names automatic transfer into an order, the third of the
    ''' transfer checkboxes.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Automatische Übernahme in Bestellung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Main_Document_LinkBooking As Text

    ''' <summary>
    ''' Description text of the automatic-billing form. It is typed String rather than Text, so it
    ''' carries a plain string only, unlike the caption objects above.
    ''' </summary>
    <ComponentModel.Category("Main_Document")>
    <ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Beleg - Automatische Rechnungserstellung' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_Main_Document_ControlBilling As String

    ' Process

    <ComponentModel.Category("Process")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Beleg - Artikel-Seriennummer - Später erfassen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Document_ArticleSerialNumber_Later As TextType

    ''' <summary>
    ''' Headline label of the serial-number capture dialog. The Category changes here to
    ''' Main_Document_ArticleSerialNumber, so this member and the next three form their own group in
    ''' the grid. The button just above is filed under Process even though its name starts with
    ''' Main_Document.
    ''' </summary>
    <ComponentModel.Category("Main_Document_ArticleSerialNumber")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Artikel-Seriennummer - Überschrift' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ArticleSerialNumber_Headline As Text

    ''' <summary>
    ''' Header of the serial-number column in that dialog's list view, typed String so it holds the
    ''' header text directly.
    ''' </summary>
    <ComponentModel.Category("Main_Document_ArticleSerialNumber")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Stammsatz-Beleg - Artikel-Seriennummer - Seriennummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Main_Document_ArticleSerialNumber_SerialNumber As String

    ''' <summary>
    ''' Message shown when the wrong number of serial numbers has been entered. Its Description
    ''' offers the #return# placeholder for a line break, so translators should place that token
    ''' wherever a break is wanted.
    ''' </summary>
    <ComponentModel.Category("Main_Document_ArticleSerialNumber")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Artikel-Seriennummer - Falsche Anzahl der Seriennummern erfasst' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ArticleSerialNumber_WrongLogInput As String

    ''' <summary>
    ''' Message for when too few serial numbers are available. It uses the same #return# line-break
    ''' placeholder as the wrong-count message above.
    ''' </summary>
    <ComponentModel.Category("Main_Document_ArticleSerialNumber")>
    <ComponentModel.Description("Hier geben Sie die Nachricht für 'Stammsatz-Beleg - Artikel-Seriennummer - Es stehen zu wenig Seriennummern zur Verfügung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Document_ArticleSerialNumber_TooLittleSerialNumbers As String

    ''' <summary>
    ''' Caption of the order-proposal button. It is typed TextType like the later-capture button,
    ''' and the grid group changes to Main_Document_Position from here to the end.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bestellvorschlag' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Document_Position_OrderProposal As TextType

    ''' <summary>
    ''' Label caption for the surcharge on a position; the matching percent and sum text fields
    ''' appear further down.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Zuschlag' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_Addition As Text

    ''' <summary>
    ''' Label caption for the licence fee per article, which pairs with the LicenceAdditionNet text
    ''' field below.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Lizenz-Gebühr per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_LicenceAdditionNet As Text

    ''' <summary>
    ''' Label caption for the sum of licence fees per article, which pairs with the
    ''' LicenceAdditionNetSum text field below.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Summe der Lizenz-Gebühren per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_LicenceAdditionNetSum As Text

    ''' <summary>
    ''' Label caption for the first discount; a second, independent discount follows with its own
    ''' label.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Rabatt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_Allowance As Text

    ''' <summary>
    ''' Label caption for the second discount, kept separate from the first so both can be shown
    ''' side by side.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Rabatt 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_Allowance2 As Text

    ''' <summary>
    ''' Label caption for the net sum of the single position, as opposed to the overall total below.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Netto-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_SumNet As Text

    ''' <summary>
    ''' Label caption for the total net sum across the document rather than for one position.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Netto-Summe Gesamt' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_SumNetAll As Text

    ''' <summary>
    ''' Label caption for the commission stock. Per its Description, it applies on a delivery note
    ''' when the customer is a commission customer, so the wording can reflect that narrower case.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Kommissionslager (bei Lieferschein wenn Kommissionskunde)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_StockCommission As Text

    ''' <summary>
    ''' Label caption for the performance directory number attached to a position.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Leistungsverzeichnis-Nummer' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Position_PerformanceDirectoryNumber As Text

    ''' <summary>
    ''' Caption of the text field where a position is entered; the text-field captions start here
    ''' and run to the end.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positionseingabe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Position As Text

    ''' <summary>
    ''' Caption of the quantity text field; the member name says Lot, but its Description calls it
    ''' the quantity.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Menge' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Lot As Text

    ''' <summary>
    ''' Caption of the price text field for the position.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Preis' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Price As Text

    ''' <summary>
    ''' Caption of the surcharge percentage field, paired with the surcharge sum field that follows.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AdditionPercent As Text

    ''' <summary>
    ''' Caption of the surcharge sum field, the amount counterpart of the percentage above.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AdditionSum As Text

    ''' <summary>
    ''' Text-field caption for the licence fee per article, the input counterpart of the label of
    ''' the same suffix.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lizenzgebühr per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_LicenceAdditionNet As Text

    ''' <summary>
    ''' Text-field caption for the summed licence fees, the input counterpart of the
    ''' LicenceAdditionNetSum label.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Summe der Lizenzgebühren per Artikel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_LicenceAdditionNetSum As Text

    ''' <summary>
    ''' Caption of the percentage field for the first discount, paired with the discount sum field
    ''' below.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AllowancePercent As Text

    ''' <summary>
    ''' Caption of the first discount's sum field, the amount counterpart of its percentage.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AllowanceSum As Text

    ''' <summary>
    ''' Caption of the second discount's percentage field, mirroring the first discount pair.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt 2 (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Allowance2Percent As Text

    ''' <summary>
    ''' Caption of the second discount's sum field; its Description puts the 2 after "Rabatt-Summe".
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Allowance2Sum As Text

    ''' <summary>
    ''' Caption of the agency commission percentage field, paired with the agency commission sum
    ''' that follows.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AgencyProvisionPercent As Text

    ''' <summary>
    ''' Caption of the agency commission sum field, the amount counterpart of the percentage above.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AgencyProvisionSum As Text

    ''' <summary>
    ''' Caption of the first agent's commission percentage field; a second agent has its own pair
    ''' below.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AgentProvisionPercent As Text

    ''' <summary>
    ''' Caption of the first agent's commission sum field.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_AgentProvisionSum As Text

    ''' <summary>
    ''' Caption of the second agent's commission percentage field, mirroring the first agent's pair.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision 2 (%)' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Agent2ProvisionPercent As Text

    ''' <summary>
    ''' Caption of the second agent's commission sum field, the last of the percentage and sum
    ''' pairs.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Agent2ProvisionSum As Text

    ''' <summary>
    ''' Caption of the sales-type field for the position.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Verkaufs-Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_SalesCharacter As Text

    ''' <summary>
    ''' Caption of the commission field on a position, which is distinct from the commission-stock
    ''' label above.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommission' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Commission As Text

    ''' <summary>
    ''' Caption of the field its Description calls "Muster" (sample); the member name uses Model.
    ''' </summary>
    <ComponentModel.Category("Main_Document_Position")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Muster' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Position_Model As Text

End Class
