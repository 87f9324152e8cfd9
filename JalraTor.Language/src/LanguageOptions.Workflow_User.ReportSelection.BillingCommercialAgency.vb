' Holds the captions for the user workflow's report-selection screen as one overridable Text
' property per label, grouped into general lists, invoicing documents, Handelsvertretung documents
' and order documents. Every one of the 37 properties carries the same three attributes. In
' categorized view a PropertyGrid therefore lists them all under the single "Workflow_User"
' heading and shows the German Description text in its help pane. The designer serializer writes
' out the contents of each Text object rather than a reference to it. The properties share no
' state and hold no logic, so they can be read or set in any order. The Implements clause covers
' the whole class, but none of these properties names an interface member, so none of them
' implements one by itself.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_User"
    ''' <summary>
    ''' First of three general list captions that sit ahead of the document regions; its description
    ''' names the standard list for the master record. Because the property is Overridable, a
    ''' derived class can replace its getter and setter without changing callers that go through
    ''' LanguageOptions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Stammsatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Main As Text
    ''' <summary>
    ''' Address counterpart of the caption above. The three general captions differ only in name
    ''' suffix and description. Adding another record kind means copying this four-line block and
    ''' keeping the Category string exactly "Workflow_User" so that the new property lands in the
    ''' same grid group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Adress' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_Address As Text
    ''' <summary>
    ''' Contact-person list caption. The Description string is only display text for the grid and is
    ''' never used as a key, so it can be reworded freely. Designer-generated code refers to the
    ''' property by name, so renaming the property breaks that code.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Ansprechpartner' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_ContactPerson As Text
#Region "Beleg - Rechnungsbuch"
    ''' <summary>
    ''' Opens the invoicing block of 15 captions. The #Region markers only fold the source; they do
    ''' not group anything in the grid. Within the category the grid sorts properties by name, so
    ''' "…DocumentBilling" is listed before "…DocumentBilling_Headline" whatever order they have in
    ''' the file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_Headline As Text
    ''' <summary>
    ''' Caption for the invoicing standard list itself. The agency region repeats this name with
    ''' DocumentCommercialAgency in place of DocumentBilling. Keeping the suffixes identical across
    ''' regions is what makes the blocks line up one to one.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling As Text
    ''' <summary>
    ''' Start of a two-caption pair. Per its description, setCopy labels the option to create a
    ''' copy, while Copy below labels the standard list used for that copy. The "set" prefix is the
    ''' only thing in the names that separates the option caption from the list caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Kopie erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_setCopy As Text
    ''' <summary>
    ''' Caption for the copy's standard list. Every member is Overridable, so a derived language
    ''' class can override only some captions and inherit the rest unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Kopie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_Copy As Text
    ''' <summary>
    ''' The descriptions split mail into two separate captions: this one for the mail print template
    ''' (Mail-Druckvorlage) and the next for the mail text template (Mail-Textvorlage). Both are
    ''' needed because they label different elements.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail-Druckvorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_Mail As Text
    ''' <summary>
    ''' Mail text template caption, the second half of the mail pair above. The same pair appears
    ''' under the same suffixes in the agency region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Mail-Textvorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_MailTemplate As Text
    ''' <summary>
    ''' Heading of a three-caption print-date group, spelled setPrintDatHeadline without an
    ''' underscore, unlike the later _Headline names. Sorted by name the grid shows First, then
    ''' Headline, then Next, because F &lt; H &lt; N. The heading therefore appears between its two
    ''' options rather than above them.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Druckdatum automatisch bei Erstdruck erstellen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_setPrintDatHeadline As Text
    ''' <summary>
    ''' Caption for automatically setting the print date on the first print.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Druckdatum automatisch bei Erstdruck erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_setPrintDatFirst As Text
    ''' <summary>
    ''' Caption for automatically setting the print date on a follow-up print. It pairs with the
    ''' First caption above, and both sit under the same heading.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Druckdatum automatisch bei Folgedruck erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_setPrintDatNext As Text

    ''' <summary>
    ''' Heading for the serial-number group: automatic label printing when a position contains
    ''' serial numbers. This heading caption is separate from the toggle caption and the template
    ''' caption that follow.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Überschrift für Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionSerialAutomatic_Headline As Text
    ''' <summary>
    ''' Caption for the option that starts label printing automatically when a position has serial
    ''' numbers.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionSerialAutomatic As Text
    ''' <summary>
    ''' Caption for choosing the report template used for that serial-number label print. Its name
    ''' adds "Report" to the toggle's name, and the same naming is used for the product-label group
    ''' below.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionSerialAutomaticReport As Text

    ''' <summary>
    ''' Heading for the second automatic-printing group, this time for product labels in positions.
    ''' It mirrors the serial-number group's Headline, toggle and Report layout with PositionLabel
    ''' in place of PositionSerial.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Überschrift für Automatisch den Etiketten-Druck einleiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionLabelAutomatic_Headline As Text
    ''' <summary>
    ''' Caption for the option that starts product label printing in positions automatically.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Fakturation) - Automatisch den Produkt Etiketten-Druck in Position einleiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionLabelAutomatic As Text
    ''' <summary>
    ''' Caption for the product-label report template, the last of the 15 invoicing captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Vorlage für Produkt Etiketten-Druck in Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBilling_PositionLabelAutomaticReport As Text

#End Region
#Region "Beleg - Handelsvertretung"
    ''' <summary>
    ''' Opens the agency block, which repeats the invoicing block's 15 suffixes in the same order. A
    ''' new suffix added to one region needs its twin here for the two regions to stay parallel.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Handelsvertretung) - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_Headline As Text
    ''' <summary>
    ''' Caption for the agency standard list, the counterpart of the invoicing list caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Handelsvertretung)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency As Text
    ''' <summary>
    ''' Copy option caption, the first of the setCopy/Copy pair in this region.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Kopie erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_setCopy As Text
    ''' <summary>
    ''' Copy list caption, the second half of the agency setCopy/Copy pair.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Kopie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_Copy As Text
    ''' <summary>
    ''' Mail print template caption for agency documents.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Mail-Druckvorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_Mail As Text
    ''' <summary>
    ''' Mail text template caption for agency documents, matching the invoicing MailTemplate.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Mail-Textvorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_MailTemplate As Text
    ''' <summary>
    ''' Print-date heading for agency documents. Its name also lacks the underscore, so grid order
    ''' is again First, Headline, Next.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Druckdatum automatisch bei Erstdruck erstellen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_setPrintDatHeadline As Text
    ''' <summary>
    ''' Caption for automatically setting the print date on the first print of an agency document.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Druckdatum automatisch bei Erstdruck erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_setPrintDatFirst As Text
    ''' <summary>
    ''' Caption for automatically setting the print date on a follow-up print of an agency document.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Druckdatum automatisch bei Folgedruck erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_setPrintDatNext As Text

    ''' <summary>
    ''' Heading for automatic label printing when agency positions carry serial numbers.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Überschrift für Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionSerialAutomatic_Headline As Text
    ''' <summary>
    ''' Toggle caption for that serial-number label print.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Automatisch den Etiketten-Druck einleiten wenn Seriennummern in Position vorhanden sind' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionSerialAutomatic As Text
    ''' <summary>
    ''' Template caption for the agency serial-number label print.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionSerialAutomaticReport As Text

    ''' <summary>
    ''' Heading for the product-label group in the agency region. Its description text is shorter
    ''' than the invoicing one, but the property name follows the same pattern.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Überschrift für Automatisch den Etiketten-Druck' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionLabelAutomatic_Headline As Text
    ''' <summary>
    ''' Toggle caption for automatic product label printing in agency positions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Hv.) - Automatisch den Produkt Etiketten-Druck in Position einleiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionLabelAutomatic As Text
    ''' <summary>
    ''' Template caption for agency product labels, which closes the 15-property agency block.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Vorlage für Produkt Etiketten-Druck in Position' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionLabelAutomaticReport As Text

#End Region
#Region "Beleg - Bestellung"
    ''' <summary>
    ''' Opens the order block, which has only four captions: Headline, list, setCopy and Copy. It
    ''' has no mail, print-date, serial-number or product-label captions, so code that handles the
    ''' other two regions by suffix finds fewer members here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_Headline As Text
    ''' <summary>
    ''' Caption for the order documents' standard list.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking As Text
    ''' <summary>
    ''' Copy option caption for order documents, following the same set-prefix naming as the other
    ''' regions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Belege (Bestellung) - Kopie erstellen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_setCopy As Text
    ''' <summary>
    ''' Copy list caption for order documents. It is the last property in the file and the last
    ''' member of the "Workflow_User" category declared here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Kopie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ReportSelection_DocumentBooking_Copy As Text
#End Region
#End Region

End Class
