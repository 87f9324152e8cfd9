' Holds the captions for the list view entries that stand for mail template placeholders, covering
' ticket, contract, contract position, ELTADEX and shop values. Each property overrides a member
' of LanguageOptions, so code working through the base type reaches these captions through virtual
' dispatch. Every property here passes straight through to its own backing field of type Text,
' with no logic between get and set. The shared attributes make a PropertyGrid list them under the
' MailTemplate category with a German help line, and make a designer serializer persist each Text
' object's contents rather than a reference to it.
Partial Public Class LanguageOptions_English
Inherits LanguageOptions


    ''' <summary>
    ''' The Description string is what a PropertyGrid shows in its help pane for this property; it
    ''' names the entry 'E-Mail Vorlagen - Variable - Ticket - Status'. Content visibility tells the
    ''' designer serializer to write out the members of the Text object instead of assigning a new
    ''' instance, so edits made inside the object are what get persisted.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Status' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_State() As Text
        Get
            ' Returns the stored field as is, with no default substituted and no lazy creation; if
            ' the field is a reference that was never assigned, the caller gets Nothing back.
            Return _lsv_itm_MailTemplate_Variable_Ticket_State
        End Get
        Set(ByVal value As Text)
            ' Stores the value without validation or change notification, so Nothing is accepted
            ' and handed back by the next get. None of the other properties in this file reads or
            ' writes this field.
            _lsv_itm_MailTemplate_Variable_Ticket_State = value
        End Set
    End Property
    ''' <summary>
    ''' Labels the ticket opening date placeholder. The three attributes repeat verbatim on each
    ''' property of this file; changing the category string on one property alone would move just
    ''' that entry into a separate group in the grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Eröffnungsdatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_OpeningDate() As Text
        Get
            ' Plain read of the backing field; the getter never builds a Text of its own.
            Return _lsv_itm_MailTemplate_Variable_Ticket_OpeningDate
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_OpeningDate = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the date of the ticket's last entry. The text and source captions that follow
    ''' label other parts of the same last entry, but nothing in code ties the three together.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate
        End Get
        Set(ByVal value As Text)
            ' Assigning here replaces only the last entry date caption; the text and source
            ' captions keep their own values.
            _lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the text of the ticket's last entry, described as 'Letzter Eintrag - Text'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_LastEntryText() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_LastEntryText
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_LastEntryText = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the source of the ticket's last entry, described as 'Letzter Eintrag - Quelle';
    ''' same field pass-through as the entries above.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Quelle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the placeholder whose description reads 'LINK zur Online-Ticket Einsicht'. The
    ''' property stores only the caption's Text object and holds no link value itself.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - LINK zur Online-Ticket Einsicht' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_Link() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_Link
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_Link = value
        End Set
    End Property
    ''' <summary>
    ''' Processing time has two captions, days here and hours next. Each has its own field, so
    ''' setting one leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Bearbeitungszeit in Tagen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day = value
        End Set
    End Property
    ''' <summary>
    ''' Hours counterpart of the entry above and the last Ticket caption in source order; source
    ''' order does not decide where it appears in the grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Bearbeitungszeit in Stunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour = value
        End Set
    End Property
    ''' <summary>
    ''' Contract captions start here, labelled 'Vertrag' in the descriptions and Agreement_ in the
    ''' names. Under a PropertyGrid's alphabetical sort within a category, the names are compared
    ''' after the common prefix lsv_itm_MailTemplate_Variable_, so Agreement_ entries come before
    ''' Shop_ and Ticket_ ones even though the Ticket captions are declared first.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Name() As Text
        Get
            ' Reads the contract name caption field unchanged.
            Return _lsv_itm_MailTemplate_Variable_Agreement_Name
        End Get
        Set(ByVal value As Text)
            ' The new value overwrites whatever the field held; there is no merge with the
            ' previous caption.
            _lsv_itm_MailTemplate_Variable_Agreement_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the contract number placeholder. Under alphabetical sorting Agreement_Number
    ''' lands after Agreement_NetSum, because after the shared 'N' the letter 'e' precedes 'u'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Number() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Number
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Number = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the contract info placeholder, quoted in the description as 'Vertrag_Info', in
    ''' the same underscore style as the other contract descriptions.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Info() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Info
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Info = value
        End Set
    End Property
    ''' <summary>
    ''' Start date caption. Together with EndDate below it labels the two ends of the contract term,
    ''' as separate fields with no check linking them.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_StartDatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_StartDate() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_StartDate
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_StartDate = value
        End Set
    End Property
    ''' <summary>
    ''' End date caption. Sorted by name, Agreement_EndDate comes after the Agreement_ELTADEX_
    ''' entries, since 'L' sorts before 'n' whether or not case is ignored.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_EndDatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_EndDate() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_EndDate
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_EndDate = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Gekündigt', exposed under the name Quit as it stands; the
    ''' matching date has its own caption next.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Gekündigt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Quit() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Quit
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Quit = value
        End Set
    End Property
    ''' <summary>
    ''' Date caption for the entry above. Agreement_Quit and Agreement_QuitDate sort next to each
    ''' other, and because one name is a prefix of the other the shorter one comes first.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_GekündigtDatum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_QuitDate() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_QuitDate
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_QuitDate = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Vertreter'. Alphabetically Agreement_Agent sorts before
    ''' Agreement_AgreementMode, because after the shared 'Ag' the letter 'e' precedes 'r'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Agent() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Agent
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Agent = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Objekt'. The getter and setter touch only their own field, so
    ''' overriding this member further in a derived class affects just this caption.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Objekt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Object() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Object
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Object = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Rechnungsmodus'; it is distinct from the mode caption that
    ''' follows, and each keeps its own field.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Rechnungsmodus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_BillingMode() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_BillingMode
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_BillingMode = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Vertragsmodus'. Because of Overrides, the base LanguageOptions
    ''' declares this member, so name and Text type must match there; renaming it here alone would
    ''' not compile.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Vertragsmodus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_AgreementMode() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_AgreementMode
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_AgreementMode = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the contract total, with the net total next. The position totals further down
    ''' reuse the words Sum and NetSum under a Position_ segment, so the full name, not its last
    ''' word, identifies the entry.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Sum() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Sum
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Sum = value
        End Set
    End Property
    ''' <summary>
    ''' Net total caption for the whole contract, as opposed to Agreement_Position_NetSum, which the
    ''' descriptions place under 'Vertrag_Pos_'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_NettoSumme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_NetSum() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_NetSum
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_NetSum = value
        End Set
    End Property
    ''' <summary>
    ''' Contract position captions start here, marked by 'Vertrag_Pos_' in the descriptions and
    ''' Position_ in the names. Alphabetically Agreement_Position_ sorts after Agreement_Object and
    ''' before Agreement_Quit, since 'O' &lt; 'P' &lt; 'Q', so these eight stay together in the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Artikelnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleNumber() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleNumber
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the position's article description; the name carries the suffix 1 as it stands,
    ''' and no second description caption appears in this file.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_ArtikelBezeichnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription1() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription1
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_ArticleDescription1 = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Pos_Menge' but exposed under the name Lot; anything that finds
    ''' the property by name, such as designer serialization, uses Lot.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Menge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_Lot() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_Lot
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_Lot = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the position price. Like the rest it only stores and returns the Text object; it
    ''' neither formats nor converts anything.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Preis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_Price() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_Price
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_Price = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Pos_RabattProzent', exposed with Allowance in its name; the
    ''' matching amount caption follows.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_RabattProzent' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_AllowancePercent() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_AllowancePercent
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_AllowancePercent = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_Pos_RabattSumme'. AllowancePercent sorts before AllowanceSum,
    ''' since 'P' precedes 'S'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_RabattSumme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_AllowanceSum() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_AllowanceSum
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_AllowanceSum = value
        End Set
    End Property
    ''' <summary>
    ''' Position total caption; it shares its last word with Agreement_Sum, so a search by the
    ''' ending alone finds both.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_Sum() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_Sum
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_Sum = value
        End Set
    End Property
    ''' <summary>
    ''' Position net total caption. Under alphabetical sorting Position_NetSum comes before
    ''' Position_Price, because 'N' precedes 'P', so grid order differs from source order within
    ''' this group.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Pos_NettoSumme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_Position_NetSum() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_Position_NetSum
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_Position_NetSum = value
        End Set
    End Property
    ''' <summary>
    ''' The ELTADEX captions also sit in the MailTemplate category and not in a group of their own. Only
    ''' the property name sets them apart in the grid.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumStart' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStart() As Text
        Get
            ' Reads the ELTADEX send start date caption unchanged, like the other getters.
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStart
        End Get
        Set(ByVal value As Text)
            ' Overwrites only this caption's field; the other ELTADEX date captions keep their
            ' values.
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStart = value
        End Set
    End Property
    ''' <summary>
    ''' Caption whose description quotes 'Vertrag_ELTADEX_SendeDatumEnde'. The property is named
    ''' SenDatedEnd, and as an override it must keep the base member's exact name.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumEnde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SenDatedEnd() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SenDatedEnd
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SenDatedEnd = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the entry described as send start date plus 28 days. The property only labels
    ''' that entry; no date offset is computed here.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SendeDatumStartPlus28Tage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStartPlus28Days() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStartPlus28Days
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SendDateStartPlus28Days = value
        End Set
    End Property
    ''' <summary>
    ''' First of three captions for today's date plus a number of days (7, 14, 28), each stored in
    ''' its own field.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus7Tage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus7Days() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus7Days
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus7Days = value
        End Set
    End Property
    ''' <summary>
    ''' The 14-day variant. Names are compared character by character, so TodayDatePlus14Days sorts
    ''' before TodayDatePlus28Days, and TodayDatePlus7Days comes after both, since the digit '7'
    ''' compares above '1' and '2'.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus14Tage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus14Days() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus14Days
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus14Days = value
        End Set
    End Property
    ''' <summary>
    ''' The 28-day variant based on today's date; distinct from SendDateStartPlus28Days above, which
    ''' the description bases on the send start date.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_HeuteDatumPlus28Tage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus28Days() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus28Days
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_TodayDatePlus28Days = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_ELTADEX_Unterlagenschluss', exposed under the name
    ''' DocumentEnd.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_Unterlagenschluss' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_DocumentEnd() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_DocumentEnd
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_DocumentEnd = value
        End Set
    End Property
    ''' <summary>
    ''' Caption described as 'Vertrag_ELTADEX_Aktualisierungsflatrate', exposed under the name
    ''' Flatrate.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_Aktualisierungsflatrate' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Flatrate() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Flatrate
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_Flatrate = value
        End Set
    End Property
    ''' <summary>
    ''' Yearly sum caption for ELTADEX. It parallels Agreement_Sum but keeps a separate field, so
    ''' changing one caption does not touch the other.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_SummeProJahr' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SumPerYear() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SumPerYear
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_SumPerYear = value
        End Set
    End Property
    ''' <summary>
    ''' Net yearly sum caption, the last ELTADEX entry in source order.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - ELTADEX - Vertrag_ELTADEX_NettoSummeProJahr' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_NetSumPerYear() As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_NetSumPerYear
        End Get
        Set(ByVal value As Text)
            _lsv_itm_MailTemplate_Variable_Agreement_ELTADEX_NetSumPerYear = value
        End Set
    End Property
    ''' <summary>
    ''' The only Shop caption in this file. Its name sorts between the Agreement_ and Ticket_
    ''' entries, since 'S' falls between 'A' and 'T', so in the grid it appears after the contract
    ''' captions and before the ticket ones despite being declared last.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Shop_Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("MailTemplate")>
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_Name() As Text
        Get
            ' Returns the shop name caption field unchanged.
            Return _lsv_itm_MailTemplate_Variable_Shop_Name
        End Get
        Set(ByVal value As Text)
            ' Overwrites the shop name caption. As with every setter here, no event fires, so
            ' anything already showing the old caption is not told of the change.
            _lsv_itm_MailTemplate_Variable_Shop_Name = value
        End Set
    End Property

End Class
