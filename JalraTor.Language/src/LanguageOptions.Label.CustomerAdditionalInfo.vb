' Holds the editable caption and tooltip strings for report selection labels, headline labels,
' click labels and the radio buttons of the customer additional-info area, as one part of the
' partial LanguageOptions class. All but the last two members are String properties in pairs: a
' _1Normal caption and a _3ToolTipNormal tooltip, each reading and writing its own _Private field
' with no checks or side effects, so whatever a caller or designer assigns is returned unchanged.
' The System.ComponentModel Category and Description attributes decide where and how each property
' appears in a property grid, while the #Region nesting only groups source text. The two
' Text-typed checkbox captions at the end are auto-implemented and marked for content
' serialization.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Label"

#Region "Report"

#Region "Label"

#Region "LabelHeadline"
    '--> Rechnungsverkauf 22 030 : 05.04.2023 ----------
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Besuchsberichte' an.")>
    Public Overridable Property LabelHeadlineLetterEventRegister_1Normal As String
        Get
            ' Returns the stored headline caption exactly as last assigned; no fallback text is
            ' substituted, so a field that was never set reaches the caller as whatever it
            ' currently holds.
            Return LabelHeadlineLetterEventRegister_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the caption without trimming or validation, so Nothing or an empty string is
            ' kept as given; no event is raised, so a control already showing the old text is not
            ' told to refresh.
            LabelHeadlineLetterEventRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the caption above; in an alphabetically sorted property grid the suffix
    ''' 3ToolTipNormal sorts after 1Normal, so each caption is listed directly above its tooltip
    ''' inside the LabelHeadline category.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Besuchsberichte' an.")>
    Public Overridable Property LabelHeadlineLetterEventRegister_3ToolTipNormal As String
        Get
            ' Reads a field separate from the caption's field, so caption and tooltip can differ
            ' or one can stay empty while the other is filled.
            Return LabelHeadlineLetterEventRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning here leaves the caption unchanged; the two halves of a pair are set
            ' independently and nothing keeps them consistent.
            LabelHeadlineLetterEventRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 067 : 18.04.2023 ----------
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Markierungsoptionen' an.")>
    Public Overridable Property LabelHeadline_MarkingMainRegister_1Normal As String
        Get
            ' Because the property is Overridable, a derived class can replace this getter with
            ' its own text; the base field then holds only what the base setter wrote.
            Return LabelHeadline_MarkingMainRegister_1Normal_Private
        End Get
        Set(value As String)
            ' Writes only the MarkingMainRegister caption field; each property must stay wired to
            ' its own field, because pointing two properties at one field would make one label
            ' silently echo the other.
            LabelHeadline_MarkingMainRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is shown in the property grid's help area when this property is
    ''' selected; it has no influence on what the getter returns at run time.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Markierungsoptionen' an.")>
    Public Overridable Property LabelHeadline_MarkingMainRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_MarkingMainRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_MarkingMainRegister_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Category switches to "Label" here while the enclosing regions stay the same; the grid groups
    ''' by this attribute string alone, so the #Region lines have no effect on where the property
    ''' appears.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Listen-Art' an.")>
    Public Overridable Property LabelReportSelection_1Normal As String
        Get
            ' Caption text for the report-type selection heading, handed back unchanged from its
            ' backing field.
            Return LabelReportSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelReportSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Category names are matched as literal strings, so a misspelling here would open a separate
    ''' group in the grid instead of joining the other Label entries.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Listen-Art' an.")>
    Public Overridable Property LabelReportSelection_3ToolTipNormal As String
        Get
            Return LabelReportSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelReportSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 101 : 23.05.2023 ----------
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Etiketten-Art' an.")>
    Public Overridable Property LabelReportLabelSelection_1Normal As String
        Get
            ' Label-type selection caption; it has its own field, so it can carry wording
            ' different from the report-type caption even though both sit under the same heading
            ' style.
            Return LabelReportLabelSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelReportLabelSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the label-type selection; like every tooltip property here it is a plain string
    ''' with no length limit or formatting applied by this code.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Etiketten-Art' an.")>
    Public Overridable Property LabelReportLabelSelection_3ToolTipNormal As String
        Get
            Return LabelReportLabelSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' An override of the setter in a derived class can bypass this field, in which case
            ' the base getter would keep returning the earlier value.
            LabelReportLabelSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 019 : 24.03.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Sortierung' an.")>
    Public Overridable Property LabelReportSortOrder_1Normal As String
        Get
            ' Sort-order caption; the getter does no lookup by culture, so any translation must
            ' already be in the stored string.
            Return LabelReportSortOrder_1Normal_Private
        End Get
        Set(value As String)
            LabelReportSortOrder_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the sort-order heading, listed after its caption within the Label category.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sortierung' an.")>
    Public Overridable Property LabelReportSortOrder_3ToolTipNormal As String
        Get
            Return LabelReportSortOrder_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelReportSortOrder_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 049 : 08.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Report - Maximale Anzahl der Daten' an.")>
    Public Overridable Property LabelReport_MaxRecordCount_1Normal As String
        Get
            ' Caption for the maximum-record-count setting; this is only label text and holds no
            ' count, so no numeric range applies to it.
            Return LabelReport_MaxRecordCount_1Normal_Private
        End Get
        Set(value As String)
            LabelReport_MaxRecordCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the maximum-record-count label; any number mentioned in it is free text and is
    ''' not checked against a real limit by this code.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Report - Maximale Anzahl der Daten' an.")>
    Public Overridable Property LabelReport_MaxRecordCount_3ToolTipNormal As String
        Get
            Return LabelReport_MaxRecordCount_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelReport_MaxRecordCount_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 013 : 20.03.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Listen-Auswahl' an.")>
    Public Overridable Property LabelReportSelectionInfo_1Normal As String
        Get
            ' Caption for the report-selection info label; the Description above names it as a
            ' plain label, not a headline, which is the only difference from the report-type pair
            ' in this code.
            Return LabelReportSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelReportSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip counterpart; both members of the pair share the "Label" category so they stay
    ''' together in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Listen-Auswahl' an.")>
    Public Overridable Property LabelReportSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelReportSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelReportSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 101 : 23.05.2023 ----------
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Etiketten-Auswahl' an.")>
    Public Overridable Property LabelReportLabelSelectionInfo_1Normal As String
        Get
            ' Info caption for the label-type selection, kept in a field distinct from the
            ' report-selection info caption above.
            Return LabelReportLabelSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelReportLabelSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the label-selection info field.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Etiketten-Auswahl' an.")>
    Public Overridable Property LabelReportLabelSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelReportLabelSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelReportLabelSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 053 : 13.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Belegart-Auswahl' an.")>
    Public Overridable Property LabelDocumentSelectionInfo_1Normal As String
        Get
            ' Info caption for the document-type selection; returned exactly as stored.
            Return LabelDocumentSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelDocumentSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner for the document-type info caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Belegart-Auswahl' an.")>
    Public Overridable Property LabelDocumentSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelDocumentSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelDocumentSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 013 : 20.03.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Kassenbon-Auswahl' an.")>
    Public Overridable Property LabelCashRegisterSelectionInfo_1Normal As String
        Get
            ' Info caption for the cash-receipt selection; like its neighbours it accepts any
            ' string, including one that is longer than the control that displays it.
            Return LabelCashRegisterSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelCashRegisterSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the cash-receipt info caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Kassenbon-Auswahl' an.")>
    Public Overridable Property LabelCashRegisterSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelCashRegisterSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelCashRegisterSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 051 : 13.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Mahnung-Auswahl' an.")>
    Public Overridable Property LabelDunningLetterSelectionInfo_1Normal As String
        Get
            ' Info caption for the dunning-letter selection, read straight from its own field.
            Return LabelDunningLetterSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelDunningLetterSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the dunning-letter info caption; an empty value here leaves the caption's own
    ''' text untouched.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Mahnung-Auswahl' an.")>
    Public Overridable Property LabelDunningLetterSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelDunningLetterSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelDunningLetterSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 005 : 10.03.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Dokument-Art' an.")>
    Public Overridable Property LabelTextProcessingSelection_1Normal As String
        Get
            ' Caption for the document-type heading used by the text-processing selection; the
            ' name and the Description use different words, but the getter depends on neither.
            Return LabelTextProcessingSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelTextProcessingSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the text-processing heading caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Dokument-Art' an.")>
    Public Overridable Property LabelTextProcessingSelection_3ToolTipNormal As String
        Get
            Return LabelTextProcessingSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelTextProcessingSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 21 016 : 13.07.2022 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Dokumenten-Auswahl' an.")>
    Public Overridable Property LabelTextProcessingSelectionInfo_1Normal As String
        Get
            ' Info caption for the text-processing document selection.
            Return LabelTextProcessingSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelTextProcessingSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the text-processing info caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Dokumenten-Auswahl' an.")>
    Public Overridable Property LabelTextProcessingSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelTextProcessingSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelTextProcessingSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 20 008 : 23.06.2020 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Newsletter-Art' an.")>
    Public Overridable Property LabelNewsletterSelection_1Normal As String
        Get
            ' Caption for the newsletter-type heading; a derived class may override it to return
            ' fixed text instead of the stored value.
            Return LabelNewsletterSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelNewsletterSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the newsletter-type heading.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Newsletter-Art' an.")>
    Public Overridable Property LabelNewsletterSelection_3ToolTipNormal As String
        Get
            Return LabelNewsletterSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelNewsletterSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 062 : 28.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Newsletter-Auswahl' an.")>
    Public Overridable Property LabelNewsletterSelectionInfo_1Normal As String
        Get
            ' Info caption for the newsletter selection, separate from the newsletter heading
            ' caption above.
            Return LabelNewsletterSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelNewsletterSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the newsletter selection info caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Newsletter-Auswahl' an.")>
    Public Overridable Property LabelNewsletterSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelNewsletterSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelNewsletterSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 059 : 19.04.2023 ----------

    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Markierungs-Auswahl' an.")>
    Public Overridable Property LabelHeadline_Marking_1Normal As String
        Get
            ' Back in the LabelHeadline category even though it sits among Label entries in the
            ' source; the grid will list it with the earlier headline properties, not next to its
            ' neighbours here.
            Return LabelHeadline_Marking_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_Marking_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the marking-selection headline, also in LabelHeadline, so the pair stays
    ''' together in the grid.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Markierungs-Auswahl' an.")>
    Public Overridable Property LabelHeadline_Marking_3ToolTipNormal As String
        Get
            Return LabelHeadline_Marking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Marking_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 060 : 25.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Markierungs-Auswahl' an.")>
    Public Overridable Property LabelMarkingSelectionInfo_1Normal As String
        Get
            ' Info caption for the marking selection, in the Label category unlike the marking
            ' headline above it.
            Return LabelMarkingSelectionInfo_1Normal_Private
        End Get
        Set(value As String)
            LabelMarkingSelectionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the marking-selection info caption.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Info der Markierungs-Auswahl' an.")>
    Public Overridable Property LabelMarkingSelectionInfo_3ToolTipNormal As String
        Get
            Return LabelMarkingSelectionInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMarkingSelectionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 067 : 18.04.2023 ----------

    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Markierungs-Art' an.")>
    Public Overridable Property LabelMarkingMainSelection_1Normal As String
        Get
            ' Caption for the marking-type heading; it is distinct from
            ' LabelHeadline_MarkingMainRegister_1Normal, which has its own field and its own
            ' category.
            Return LabelMarkingMainSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelMarkingMainSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner for the marking-type heading.
    ''' </summary>
    <System.ComponentModel.Category("Label")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Markierungs-Art' an.")>
    Public Overridable Property LabelMarkingMainSelection_3ToolTipNormal As String
        Get
            Return LabelMarkingMainSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelMarkingMainSelection_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region "ClickLabel"

    '--> Text : 22 016 : vom 6.4.2023 ----------

    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Feldes für 'Alles Markieren' an.")>
    Public Overridable Property ClickLabelCheckAll_1Normal As String
        Get
            ' Caption for the select-all click label, grouped under the ClickLabel category rather
            ' than Label.
            Return ClickLabelCheckAll_1Normal_Private
        End Get
        Set(value As String)
            ClickLabelCheckAll_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the select-all click label; the setter stores it unchanged, so any shortcut hint
    ''' must be written into the string itself.
    ''' </summary>
    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Feldes für 'Alles Markieren' an.")>
    Public Overridable Property ClickLabelCheckAll_3ToolTipNormal As String
        Get
            Return ClickLabelCheckAll_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ClickLabelCheckAll_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 074 : 09.05.2023 ----------

    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Feldes für 'Alle Markierungen entfernen' an.")>
    Public Overridable Property ClickLabelCheckNone_1Normal As String
        Get
            ' Caption for the click label that clears all marks.
            Return ClickLabelCheckNone_1Normal_Private
        End Get
        Set(value As String)
            ClickLabelCheckNone_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the clear-all click label.
    ''' </summary>
    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Feldes für 'Alle Markierungen entfernen' an.")>
    Public Overridable Property ClickLabelCheckNone_3ToolTipNormal As String
        Get
            Return ClickLabelCheckNone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ClickLabelCheckNone_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 044 : 04.04.2023 ----------

    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Feldes für 'Alle Markierungen entfernen' an.")>
    Public Overridable Property ClickLabelCheckInvert_1Normal As String
        Get
            ' Caption for the click label that inverts the current marks; read back unchanged like
            ' its neighbours.
            Return ClickLabelCheckInvert_1Normal_Private
        End Get
        Set(value As String)
            ClickLabelCheckInvert_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the invert click label, backed by its own field.
    ''' </summary>
    <System.ComponentModel.Category("ClickLabel")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Feldes für 'Alle Markierungen umkehren' an.")>
    Public Overridable Property ClickLabelCheckInvert_3ToolTipNormal As String
        Get
            Return ClickLabelCheckInvert_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ClickLabelCheckInvert_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region "RadioButton"

#Region "CustomerAdditionalInfo"

    '--> Rechnungsverkauf 22 011 : 15.03.2023 ----------

    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Alle Rechte (Admin)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_1Normal As String
        Get
            ' Caption for the first of three radio buttons for online user authorisation in the
            ' customer additional-info area; each option (Admin, LimitedMax, LimitedMin) owns a
            ' separate caption and tooltip pair.
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the Admin authorisation option; the category is CustomerAdditionalInfo, so all
    ''' radio-button texts form one grid group.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Alle Rechte (Admin)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_Admin_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the limited-maximum authorisation option, the second radio button of the same
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Eingeschränkte Rechte (maximal)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the limited-maximum option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Eingeschränkte Rechte (maximal)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMax_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the limited-minimum authorisation option, the third radio button of the group.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Eingeschränkte Rechte (minimal)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the limited-minimum option; nothing here enforces that the three captions
    ''' differ, so identical texts would make the options look the same.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - Online - Eingeschränkte Rechte (minimal)' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_OnlineUserAuthorisation_LimitedMin_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> Rechnungsverkauf 22 056 : 20.04.2023 ----------

    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version INVOIC 3.3' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_1Normal As String
        Get
            ' Caption for the EDI INVOIC 3.3 radio button; the digits 33 in the name stand for
            ' that message version, and the stored text is independent of it.
            Return RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the INVOIC 3.3 option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version INVOIC 3.3' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_33_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the INVOIC 3.5 option, the second choice in the invoice-message group.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version INVOIC 3.5' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the INVOIC 3.5 option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version INVOIC 3.5' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionINVOIC_35_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the ORDERS 3.0 option; like every radio-button caption here it is only display
    ''' text, with the selected version held by whatever reads the buttons.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERS 3.0' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the ORDERS 3.0 option, stored in its own field.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERS 3.3' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrders_30_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the ORDERS 3.5 option; name suffix 35 pairs it with the 3.5 tooltip below.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERS 3.0' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the ORDERS 3.5 option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERS 3.5' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrders_35_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the ORDERSP 3.0 option, a separate message type from ORDERS with its own pair of
    ''' texts.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERSP 3.0' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the ORDERSP 3.0 option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERSP 3.0' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_30_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the ORDERSP 3.5 option.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERSP 3.5' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_1Normal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the ORDERSP 3.5 option, the last String pair in this part of the class.
    ''' </summary>
    <System.ComponentModel.Category("CustomerAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Kunden - Zusatzinfo - EDI - Version ORDERSP 3.5' an.")>
    Public Overridable Property RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_3ToolTipNormal As String
        Get
            Return RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_CustomerAdditionalInfo_EDIVersionOrdersP_35_3ToolTipNormal_Private = value
        End Set
    End Property

    '--> 22063 -------------------------

    <System.ComponentModel.Category("RecordSearch")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche - Übergreifend' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RecordSearch_OverallSearch As Text

    ''' <summary>
    ''' Like the checkbox caption just above it, this property is auto-implemented and typed as Text
    ''' rather than String; DesignerSerializationVisibility.Content makes the designer write out the
    ''' members of the Text object instead of the object reference, and its RecordSearch category
    ''' puts it in a different grid group from the CustomerAdditionalInfo region it sits in.
    ''' </summary>
    <System.ComponentModel.Category("RecordSearch")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche - Deaktive Datensätze anzeigen' ein.")>
    <ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RecordSearch_ShowDisabled As Text


#End Region

#End Region

End Class
