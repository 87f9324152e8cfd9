Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Executive-Info Label-Text"

#Region "Executive-Info Label-Text Parameter"

    ''' <summary>
    ''' Each String property in this region passes straight through to its _Private field. The
    ''' setter stores Nothing, an empty string or text of any length exactly as given. It does not
    ''' trim, validate or raise a change notification, so code that reads these texts must handle
    ''' Nothing and empty values itself.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Listen (Artikel-Seriennummer)' an.")>
    Public Overridable Property LabelHeadline_ReportArticleSerialNumberRegister_3ToolTipNormal As String
        Get
            ' The getter returns the field unchanged, so a caller sees exactly what the last
            ' setter stored, including Nothing.
            Return LabelHeadline_ReportArticleSerialNumberRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The property is Overridable, so a derived class can replace this setter. Code that
            ' writes the _Private field directly bypasses that override.
            LabelHeadline_ReportArticleSerialNumberRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' As the two Description texts show, the _1Normal property holds the visible caption and the
    ''' _3ToolTipNormal property holds the tooltip for the same heading. Keep each pair under the
    ''' same Category so both entries appear in the same group of the grid.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Listen (Adresse)' an.")>
    Public Overridable Property LabelHeadline_ReportMainRegister_1Normal As String
        Get
            ' Reading the caption touches only its own field, so the tooltip of the same heading
            ' keeps whatever it held before. Code that reads both must handle the case where one
            ' holds text and the other is still Nothing.
            Return LabelHeadline_ReportMainRegister_1Normal_Private
        End Get
        Set(value As String)
            ' Strings in .NET are immutable, so storing the reference is enough. Code that built
            ' the value cannot alter the stored caption later; it can only replace it by calling
            ' this setter again.
            LabelHeadline_ReportMainRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The property grid matches Category strings literally, so "LabelHeadline", "Report" and
    ''' "Report_SearchFilter" form three separate groups. A change in spelling or case opens a new
    ''' group instead of joining an existing one.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Listen (Adresse)' an.")>
    Public Overridable Property LabelHeadline_ReportMainRegister_3ToolTipNormal As String
        Get
            ' Within one category the grid lists entries by name, and the two names of each pair
            ' first differ at the digit after the last underscore. So "_1Normal" sorts directly
            ' above "_3ToolTipNormal", and each caption stays next to its tooltip.
            Return LabelHeadline_ReportMainRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' No notification follows this assignment. A heading that already shows the old
            ' tooltip keeps it until some code reads this property again and applies the new text.
            LabelHeadline_ReportMainRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' These String properties have no DesignerSerializationVisibility attribute, so they use the
    ''' default Visible setting. A designer that serializes this object therefore writes an
    ''' assignment that names the property, and renaming a property breaks any assignment already
    ''' stored under the old name.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Adress-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportAddressRegister_1Normal As String
        Get
            ' A caller that compares this value with "" using the Visual Basic = operator gets
            ' True for both Nothing and an empty string. Calling a member such as Length on the
            ' value throws when the setter last stored Nothing.
            Return LabelHeadline_ReportAddressRegister_1Normal_Private
        End Get
        Set(value As String)
            ' White space is kept as given. "  Adressen " is stored with its spaces, and "   " is
            ' stored as a caption that is not empty yet shows no visible characters.
            LabelHeadline_ReportAddressRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' No Browsable attribute is given, so this public property keeps the default and is listed in
    ''' the property grid. Its public setter lets the user edit the text there in place.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Adress-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportAddressRegister_3ToolTipNormal As String
        Get
            ' An override of this getter changes what every caller of the property sees. For
            ' example, returning a fallback text when the field holds Nothing would reach all
            ' readers, while code that reads the field directly would still get Nothing.
            Return LabelHeadline_ReportAddressRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Writing the same text again just stores the same reference once more. The setter
            ' does not compare old and new values, so a repeated write has no effect beyond the
            ' assignment.
            LabelHeadline_ReportAddressRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption and tooltip are tied together only by their shared name stem. Renaming one member of
    ''' a pair without the other changes the sort key of just that entry, so the two can drift apart
    ''' in the grid.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportContactPersonRegister_1Normal As String
        Get
            ' The getter does no work besides returning the field. It is cheap to call repeatedly
            ' and yields the same reference each time until the setter runs again.
            Return LabelHeadline_ReportContactPersonRegister_1Normal_Private
        End Get
        Set(value As String)
            ' No length check runs before the assignment. A text of several thousand characters is
            ' stored whole, and nothing in this class shortens it.
            LabelHeadline_ReportContactPersonRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltips in this region are plain Strings. Any line break or other layout must already be
    ''' inside the stored text, because the setter adds none.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportContactPersonRegister_3ToolTipNormal As String
        Get
            ' Clearing the tooltip with Nothing or "" leaves the caption of the same heading in
            ' place, because each setter writes a single field.
            Return LabelHeadline_ReportContactPersonRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportContactPersonRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer serializer write the members of
    ''' this Text object rather than assign a new Text. On load, those members are set on the
    ''' instance the getter returns, so if the getter returns Nothing at that point the stored
    ''' content has nowhere to go. This auto-property has no initializer, so it stays Nothing until
    ''' some code assigns an instance.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Konstanten - Angelegte Gutscheinlisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_Constant_Bonus_Register_Headline As Text


    ''' <summary>
    ''' Each Text auto-property gets a compiler-generated backing field named with a leading
    ''' underscore, here _lbl_Report_List_Constant_Stock_Register_Headline. Another member declared
    ''' with that name in the class therefore causes a name conflict.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Konstanten - Angelegte Lagerlisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_Constant_Stock_Register_Headline As Text


    ''' <summary>
    ''' Because the auto-property is Overridable, a derived class that overrides it may supply its
    ''' own storage. The generated field of this class is then used only when the override calls
    ''' MyBase.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Vertrags-Listen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_MainAgreement_Register_Headline As Text


    ''' <summary>
    ''' Until an instance has been assigned, the getter returns Nothing. A caller that reaches into
    ''' the returned Text without a check, for example to read one of its members, throws a
    ''' NullReferenceException.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Terminlisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_Meeting_Register_Headline As Text


    ''' <summary>
    ''' In the categorized grid the "Report" group sorts after "LabelHeadline" and before
    ''' "Report_SearchFilter". "Report" is a prefix of the longer name, and a prefix sorts ahead of
    ''' the strings that extend it.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Inventurlisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_ArticleBooking_Register_Headline As Text


    ''' <summary>
    ''' Unlike the String headings, each of these Text headings has no separate tooltip property in
    ''' this class; one property carries the whole heading object.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Beleg-Etiketten - Position-Seriennummer - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Label_DocumentPositionSerialNumber_Register_Headline As Text


    ''' <summary>
    ''' The two document-position headings, one for serial numbers and one for products, are
    ''' separate properties. Assigning a Text to one leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Beleg-Etiketten - Position-Produkt - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Label_DocumentPositionProduct_Register_Headline As Text


    ''' <summary>
    ''' Any instance this heading holds comes from an assignment through its setter, since the
    ''' auto-property declaration itself creates none.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Beleg-Etiketten - Beleg - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Label_Document_Register_Headline As Text


    ''' <summary>
    ''' The ReportLabel headings keep their own fields. Changing a list caption such as
    ''' LabelHeadline_ReportAddressRegister_1Normal never changes the matching label caption
    ''' LabelHeadline_ReportLabelAddressRegister_1Normal, so each must be set on its own.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Etiketten (Artikel)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelArticleRegister_1Normal As String
        Get
            Return LabelHeadline_ReportLabelArticleRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelArticleRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The getter adds no prefix, suffix or formatting to the tooltip, so a reader receives it
    ''' exactly as stored.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Etiketten (Artikel)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelArticleRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportLabelArticleRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' No encoding or character check runs before the assignment, so the stored tooltip is
            ' exactly the string the caller passed, whatever script it is written in.
            LabelHeadline_ReportLabelArticleRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The Article and ArticleSerialNumber label headings are distinct pairs with distinct fields.
    ''' A value written to one pair is never read back through the other.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Etiketten (Artikel-Seriennummern)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelArticleSerialNumberRegister_1Normal As String
        Get
            Return LabelHeadline_ReportLabelArticleSerialNumberRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelArticleSerialNumberRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' A tooltip assigned here belongs to the serial-number label heading only; the article label
    ''' tooltip above keeps its own value.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammdaten-Etiketten (Artikel-Seriennummern)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelArticleSerialNumberRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportLabelArticleSerialNumberRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelArticleSerialNumberRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The Main label heading pair behaves like the Main list heading pair above, but the two pairs
    ''' share no storage, so each reads back only what was written to it.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Etiketten (Adresse)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelMainRegister_1Normal As String
        Get
            Return LabelHeadline_ReportLabelMainRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelMainRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Like every pair here, the Main label pair has one field per property. The class therefore
    ''' holds two strings per heading and no shared lookup table.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Stammdaten-Etiketten (Adresse)' an.")>
    Public Overridable Property LabelHeadline_ReportLabelMainRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportLabelMainRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelMainRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Adress-Etiketten' an.")>
    Public Overridable Property LabelHeadline_ReportLabelAddressRegister_1Normal As String
        Get
            ' Whatever language the stored captions are in, the getter returns that text; no
            ' language choice happens in these accessors.
            Return LabelHeadline_ReportLabelAddressRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelAddressRegister_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Adress-Etiketten' an.")>
    Public Overridable Property LabelHeadline_ReportLabelAddressRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportLabelAddressRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelAddressRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Etiketten' an.")>
    Public Overridable Property LabelHeadline_ReportLabelContactPersonRegister_1Normal As String
        Get
            Return LabelHeadline_ReportLabelContactPersonRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelContactPersonRegister_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Etiketten' an.")>
    Public Overridable Property LabelHeadline_ReportLabelContactPersonRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportLabelContactPersonRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportLabelContactPersonRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Description strings are help text shown in the grid's description panel and nowhere else.
    ''' Editing one changes nothing a caller reads, while renaming the property does.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Aktions-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportAction_1Normal As String
        Get
            ' A read returns the stored reference itself. Two reads with no write between them
            ' give the same string object, so a caller can compare them with Is.
            Return LabelHeadline_ReportAction_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportAction_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Action tooltip is stored and returned independently of ActionEventRegister and
    ''' ActionReminderRegister, whose names only begin with the same word.
    ''' </summary>
    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Aktions-Liste' an.")>
    Public Overridable Property LabelHeadline_ReportAction_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportAction_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportAction_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ereignis-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportActionEventRegister_1Normal As String
        Get
            Return LabelHeadline_ReportActionEventRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportActionEventRegister_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ereignis-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportActionEventRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportActionEventRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportActionEventRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ereignis-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportActionReminderRegister_1Normal As String
        Get
            ' Each getter returns only its own field. The reminder heading therefore reads back
            ' what its own setter stored and never the event heading's text.
            Return LabelHeadline_ReportActionReminderRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportActionReminderRegister_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("LabelHeadline")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ereignis-Listen' an.")>
    Public Overridable Property LabelHeadline_ReportActionReminderRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportActionReminderRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportActionReminderRegister_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' By default the grid sorts entries by category and then by name, so the source order of these
    ''' declarations does not decide where an entry appears. This Text heading is listed with the
    ''' other "Report" entries, not next to the search-filter headings declared after it.
    ''' </summary>
    <System.ComponentModel.Category("Report")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Listen - Konstanten - Angelegte Datenträgerlisten - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_List_ActionDataMediumExchange_Register_Headline As Text

    ''' <summary>
    ''' The search-filter headings keep the same caption and tooltip pairing but belong to
    ''' "Report_SearchFilter". They are therefore listed apart from the "LabelHeadline" headings for
    ''' lists and labels.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Haupt-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchMain_1Normal As String
        Get
            ' The "Report_SearchFilter" category is metadata only. This getter reads its field
            ' exactly like the LabelHeadline getters do, so moving an entry between categories
            ' never changes the stored value.
            Return LabelHeadline_ReportSearchMain_1Normal_Private
        End Get
        Set(value As String)
            ' For example, after this setter stores "Haupt-Auswahl" and the tooltip setter below
            ' stores Nothing, reading back gives "Haupt-Auswahl" and Nothing. Neither setter fills
            ' in the other.
            LabelHeadline_ReportSearchMain_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Haupt-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchMain_3ToolTipNormal As String
        Get
            ' Like the LabelHeadline tooltips, a search tooltip left at Nothing is returned as
            ' Nothing. Deciding whether to show an empty tooltip is left to the caller.
            Return LabelHeadline_ReportSearchMain_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchMain_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adress-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchAddress_1Normal As String
        Get
            ' The address search heading and the address list heading use different fields, so
            ' setting LabelHeadline_ReportAddressRegister_1Normal leaves this value unchanged.
            Return LabelHeadline_ReportSearchAddress_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchAddress_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adress-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchAddress_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportSearchAddress_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchAddress_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The serial-function search heading follows the caption-then-tooltip layout. To match it, a
    ''' new search heading needs both properties with their fields and the same Category string.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Serien-Funktion' an.")>
    Public Overridable Property LabelHeadline_ReportSearchSerialFunction_1Normal As String
        Get
            Return LabelHeadline_ReportSearchSerialFunction_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchSerialFunction_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Serien-Funktion' an.")>
    Public Overridable Property LabelHeadline_ReportSearchSerialFunction_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportSearchSerialFunction_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchSerialFunction_3ToolTipNormal_Private = value
        End Set
    End Property


    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kommunikation-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCommunication_1Normal As String
        Get
            Return LabelHeadline_ReportSearchCommunication_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchCommunication_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Storing a tooltip here does not check that the caption above is set. A heading with a
    ''' tooltip but Nothing as its caption is a state this class allows.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kommunikation-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchCommunication_3ToolTipNormal As String
        Get
            Return LabelHeadline_ReportSearchCommunication_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_ReportSearchCommunication_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text nests single quotes inside a double-quoted string. Only a double quote
    ''' ends a Visual Basic string literal, so the single quotes need no escaping, but a double
    ''' quote added to such a text would have to be written twice.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter 'nur Standard-Datensätze abfragen'' ein.")>
    Public Overridable Property Label_Report_SearchFilterMasterRecordsOnly_1Normal As String
        Get
            Return Label_Report_SearchFilterMasterRecordsOnly_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores any text without checking that it matches the filter it labels;
            ' the link between this caption and the master-records filter exists only in the name.
            Label_Report_SearchFilterMasterRecordsOnly_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter 'nur Standard-Datensätze abfragen'' ein.")>
    Public Overridable Property Label_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterMasterRecordsOnly_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Label_Report_SearchFilter properties label individual filter fields rather than
    ''' headings. Their storage and behaviour are the same pass-through as the LabelHeadline
    ''' properties above.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Matchcode' ein.")>
    Public Overridable Property Label_Report_SearchFilterMatchCode_1Normal As String
        Get
            ' The getter performs no lookup or formatting, so a reader gets exactly what was last
            ' assigned here.
            Return Label_Report_SearchFilterMatchCode_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterMatchCode_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Matchcode' ein.")>
    Public Overridable Property Label_Report_SearchFilterMatchCode_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterMatchCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterMatchCode_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Id-key caption accepts any string. Nothing in this setter parses or checks it as a
    ''' number, so "ID", "" and Nothing are all stored alike.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Haupt-ID' ein.")>
    Public Overridable Property Label_Report_SearchFilterIdKey_1Normal As String
        Get
            Return Label_Report_SearchFilterIdKey_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterIdKey_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Haupt-ID' ein.")>
    Public Overridable Property Label_Report_SearchFilterIdKey_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterIdKey_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterIdKey_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Markierung' ein.")>
    Public Overridable Property Label_Report_SearchFilterMarking_1Normal As String
        Get
            ' Reading the marking caption does no work beyond returning the field. Calling it
            ' inside a loop that builds many filter fields costs no more than a field read.
            Return Label_Report_SearchFilterMarking_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterMarking_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Markierung' ein.")>
    Public Overridable Property Label_Report_SearchFilterMarking_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterMarking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterMarking_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Marking and AddressMarking are two pairs with separate fields. Setting
    ''' Label_Report_SearchFilterMarking_1Normal leaves
    ''' Label_Report_SearchFilterAddressMarking_1Normal unchanged, and the reverse holds too.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Adress-Markierung' ein.")>
    Public Overridable Property Label_Report_SearchFilterAddressMarking_1Normal As String
        Get
            Return Label_Report_SearchFilterAddressMarking_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterAddressMarking_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Adress-Markierung' ein.")>
    Public Overridable Property Label_Report_SearchFilterAddressMarking_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterAddressMarking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterAddressMarking_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The title caption follows the same pass-through rule. A localized text assigned here is
    ''' returned unchanged by the getter on every later read until it is replaced.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Titel' ein.")>
    Public Overridable Property Label_Report_SearchFilterTitle_1Normal As String
        Get
            Return Label_Report_SearchFilterTitle_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterTitle_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Titel' ein.")>
    Public Overridable Property Label_Report_SearchFilterTitle_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterTitle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterTitle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First-name and last-name captions are separate pairs, and reading one never yields text from
    ''' the other. Any combined name heading would have to read both getters.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Vorname' ein.")>
    Public Overridable Property Label_Report_SearchFilterFirstName_1Normal As String
        Get
            Return Label_Report_SearchFilterFirstName_1Normal_Private
        End Get
        Set(value As String)
            ' Like the other setters, this one can be overridden. A derived class that validates
            ' or trims the first-name caption does so only for writes made through the property.
            Label_Report_SearchFilterFirstName_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Vorname' ein.")>
    Public Overridable Property Label_Report_SearchFilterFirstName_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterFirstName_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterFirstName_3ToolTipNormal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Nachname' ein.")>
    Public Overridable Property Label_Report_SearchFilterLastName_1Normal As String
        Get
            Return Label_Report_SearchFilterLastName_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterLastName_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Nachname' ein.")>
    Public Overridable Property Label_Report_SearchFilterLastName_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterLastName_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterLastName_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Company1 and Company2 are separate properties, each with its own backing field. The number
    ''' is part of the name, so another company line needs a new property rather than an index.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Firmen-Bezeichnung 1' ein.")>
    Public Overridable Property Label_Report_SearchFilterCompany1_1Normal As String
        Get
            ' Reading Company1 never reflects a value set on Company2, since each getter returns
            ' only its own field.
            Return Label_Report_SearchFilterCompany1_1Normal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCompany1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Company1 tooltip sits next to its caption in the grid and shares no storage with
    ''' Company2. Giving Company1 a tooltip does not give Company2 one.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Firmen-Bezeichnung 1' ein.")>
    Public Overridable Property Label_Report_SearchFilterCompany1_3ToolTipNormal As String
        Get
            Return Label_Report_SearchFilterCompany1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_Report_SearchFilterCompany1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Company2 caption sits in "Report_SearchFilter" like its Company1 counterpart. Its name
    ''' sorts after Company1_3ToolTipNormal in the grid because the names differ first at the digit,
    ''' and 2 follows 1.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Firmen-Bezeichnung 2' ein.")>
    Public Overridable Property Label_Report_SearchFilterCompany2_1Normal As String
        Get
            ' Like every getter here, this one returns whatever reference the last write stored,
            ' and before any write it returns the field's current value unchanged.
            Return Label_Report_SearchFilterCompany2_1Normal_Private
        End Get
        Set(value As String)
            ' One assignment to one field, with no checks, no events and no link to any other
            ' property, is the whole setter, as it is for every String property in this region.
            Label_Report_SearchFilterCompany2_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region

End Class
