Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Search - AddOn"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Kunde' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Kunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonCustomer_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Lieferant' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonDistributor_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Vertreter' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonAgent_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Verband' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Verband' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonAssociation_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Mitarbeiter' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Mitarbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonUser_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Hersteller' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Hersteller' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonProducer_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Object' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Object' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonObject_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Filter Selektion' ein.
    ''' </summary>
    ''' <returns>Ein Objekt mit den beschrifteten Texten in allen verfügbaren Sprachen.</returns>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Anzeige - Stammsatz Adresse - Filter Selektion' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Search_Main_AddonSelection_Headline As Text

#End Region

#Region "Search - IncomingShopDocuments"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche - Eingehende Shopbelege' an.
    ''' </summary>
    <System.ComponentModel.Category("SearchIncomingShopDocuments")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche - Eingehende Shopbelege' an.")>
    Public Overridable Property LabelHeadline_SearchIncomingShopDocuments_1Normal As String
        Get
            ' The getter returns the stored field exactly as it was last set. There is no default
            ' text and no fallback, so if this caption was never assigned, Nothing is returned and
            ' the caller has to handle it.
            Return LabelHeadline_SearchIncomingShopDocuments_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored as given, with no trimming, length check or change notification.
            ' An empty string or Nothing is kept, and setting the same text again changes nothing.
            LabelHeadline_SearchIncomingShopDocuments_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche - Eingehende Shopbelege' an.
    ''' </summary>
    <System.ComponentModel.Category("SearchIncomingShopDocuments")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche - Eingehende Shopbelege' an.")>
    Public Overridable Property LabelHeadline_SearchIncomingShopDocuments_3ToolTipNormal As String
        Get
            ' This reads the tooltip field, not the caption field above. The two names differ only
            ' in the 1Normal / 3ToolTipNormal suffix, so if a copied accessor pointed at the wrong
            ' one, caption and tooltip would silently share one text.
            Return LabelHeadline_SearchIncomingShopDocuments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This must write the same field the getter reads. If the two accessors named
            ' different fields, a value entered in the property grid would not be read back.
            LabelHeadline_SearchIncomingShopDocuments_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Search - CheckBox"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Artikel Markierung' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Artikel Markierung' an.")>
    Public Overridable Property CheckBox_SearchMarking_1Normal As String
        Get
            ' Unlike the Text-typed checkbox properties further down, this is a plain String
            ' holding a single value. It is returned as stored, with no lookup, formatting or
            ' fallback.
            Return CheckBox_SearchMarking_1Normal_Private
        End Get
        Set(value As String)
            ' Any string is accepted, including empty or Nothing. A derived class that overrides
            ' this property replaces both accessors, so its value no longer goes through this
            ' field.
            CheckBox_SearchMarking_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Artikel Markierung' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Artikel Markierung' an.")>
    Public Overridable Property CheckBox_SearchMarking_3ToolTipNormal As String
        Get
            ' The tooltip is read from its own field, separate from the checkbox caption. If it
            ' was never set, Nothing is returned rather than the caption text.
            Return CheckBox_SearchMarking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The value is stored without validation. This line must keep targeting the tooltip
            ' field that the getter reads, or the text entered would not be the text shown.
            CheckBox_SearchMarking_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_DocumentNumber() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Vorgangs-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Vorgangs-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_ProcessNumber() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Freie Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Freie Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_DocumentNumberFree() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Beleg-Nummer des Kunden' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Beleg-Nummer des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_DocumentNumberCustomer() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Kunde Zeichen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Kunde Zeichen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_DocumentCustomerMark() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Sammel Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Beleg - Sammel Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Document_DocumentCollectiveBillNumber() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ereignis - Titel' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ereignis - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Event_Title() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ticket - Nummer (Id)' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ticket - Nummer (Id)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Ticket_Number() As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ticket - Titel' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Check-Box für 'Suche - Filter - Ticket - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_Ticket_Title() As Text


#End Region

#Region "Search -  Radio Button"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Suche - Such-Art - Standard' ein.
    ''' </summary>
    <System.ComponentModel.Category("MainSearch")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Suche - Such-Art - Standard' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MainSearch_SearchType_Standard As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Suche - Such-Art - Individual' ein.
    ''' </summary>
    <System.ComponentModel.Category("MainSearch")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Suche - Such-Art - Individual' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_MainSearch_SearchType_Individual As Text

#End Region

#Region "Search - ListView"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Matchcode' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Matchcode' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchMatchCode_1Normal As String
        Get
            ' Column title getter with no fallback. An unset title comes back as Nothing, not as
            ' an empty string.
            Return ListViewHeadline_SearchSearchMatchCode_1Normal_Private
        End Get
        Set(value As String)
            ' The title is stored unchanged, and an empty string is kept as a valid value. The
            ' field name has to match the getter's, since both accessors share one storage slot.
            ListViewHeadline_SearchSearchMatchCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 1' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 1' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchDescription1_1Normal As String
        Get
            ' Each of the three description columns has its own field. This one must read the
            ' field for description 1 only, or two columns would show the same heading.
            Return ListViewHeadline_SearchSearchDescription1_1Normal_Private
        End Get
        Set(value As String)
            ' This writes only the description 1 field. The matching suffix number between
            ' property and field is what keeps the three description headings apart.
            ListViewHeadline_SearchSearchDescription1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 2' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 2' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchDescription2_1Normal As String
        Get
            ' This reads the description 2 field. The getter and the setter below must name the
            ' same field, or edits would not come back.
            Return ListViewHeadline_SearchSearchDescription2_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the description 2 heading as given, including empty or Nothing.
            ListViewHeadline_SearchSearchDescription2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 3' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Bezeichnung 3' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchDescription3_1Normal As String
        Get
            ' This reads the description 3 field. It returns Nothing if no heading was ever
            ' assigned.
            Return ListViewHeadline_SearchSearchDescription3_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the description 3 heading without any check, and the value replaces
            ' whatever was there before.
            ListViewHeadline_SearchSearchDescription3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Nummer' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Nummer' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchNumber_1Normal As String
        Get
            ' This returns the stored heading for the number column as it stands. Because the
            ' property is Overridable, a subclass may supply a different value without touching
            ' this field.
            Return ListViewHeadline_SearchSearchNumber_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the number column heading unchanged. The field must be the same one the
            ' getter reads.
            ListViewHeadline_SearchSearchNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Nummer des Lieferanten' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Nummer des Lieferanten' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchDistributorSearchNumber_1Normal As String
        Get
            ' The distributor's own article number has a field separate from the plain number
            ' column above. This reads only that one.
            Return ListViewHeadline_SearchSearchDistributorSearchNumber_1Normal_Private
        End Get
        Set(value As String)
            ' This writes only the distributor-number field, so the heading of the plain number
            ' column keeps its value.
            ListViewHeadline_SearchSearchDistributorSearchNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Code' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Code' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchCode_1Normal As String
        Get
            ' This returns the stored code column heading with no fallback, so an unset value
            ' comes back as Nothing.
            Return ListViewHeadline_SearchSearchCode_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the code heading as given. Empty strings and Nothing are kept, not
            ' replaced with a default.
            ListViewHeadline_SearchSearchCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Art' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Artikel-Art' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchType_1Normal As String
        Get
            ' This reads the type column heading. It is separate from the product-type heading
            ' below even though the names are similar.
            Return ListViewHeadline_SearchSearchType_1Normal_Private
        End Get
        Set(value As String)
            ' This writes only the type field. The getter above must read the same one.
            ListViewHeadline_SearchSearchType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Waren-Type' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Waren-Type' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchProductType_1Normal As String
        Get
            ' The product-type heading has its own field. Reading the type field here by mistake
            ' would give two columns one heading.
            Return ListViewHeadline_SearchSearchProductType_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the product-type heading unchanged, with no validation.
            ListViewHeadline_SearchSearchProductType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Lieferant des Artikels' an.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik Artikel-Suche für 'Lieferant des Artikels' an.")>
    Public Overridable Property ListViewHeadline_SearchSearchDistributor_1Normal As String
        Get
            ' This returns the distributor column heading as stored. It has no link to the
            ' distributor-number heading, and each is set on its own.
            Return ListViewHeadline_SearchSearchDistributor_1Normal_Private
        End Get
        Set(value As String)
            ' This stores the distributor heading as given. Nothing is accepted, and the getter
            ' will hand it back.
            ListViewHeadline_SearchSearchDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentDate() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentNumber() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Vorgangs-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Vorgangs-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_ProcessNumber() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Freie Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Freie Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentNumberFree() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Datum Kunde' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Datum Kunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentDateCustomer() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Nummer Kunde' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Beleg-Nummer Kunde' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentNumberCustomer() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Kunde Zeichen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Kunde Zeichen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_DocumentCustomerMark() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Sammel Beleg-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Sammel Beleg-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_CollectiveBillNumber() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Lieferant' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_Distributor() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Vertreter' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_Agent() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Projekt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Projekt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_Project() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Projekt-Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Projekt-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_ProjectInfo() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_Object() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt-Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt-Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_ObjectInfo() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt-Beendet' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Beleg - Objekt-Beendet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_Document_ObjectEnd() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Lieferantinfo - Lieferant' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Lieferantinfo - Lieferant' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerDistributorInfo_Distributor() As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Lieferantinfo - Kundennummer des Lieferanten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Search")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kunden-Lieferantinfo - Kundennummer des Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Search_CustomerDistributorInfo_CustomerNumber() As String

#End Region

End Class
