Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Public Properties"

#Region "ListViewHeadline"

#Region "InitForm"
    ''' <summary>
    ''' The Category value puts every heading in this file under one "ListViewHeadline" group in a
    ''' property grid. The grid sorts entries alphabetically within a group by default, so the order
    ''' of properties in this file does not set their order on screen. The German Description text
    ''' only feeds the grid's help pane; editing it changes no behaviour. None of these properties
    ''' has an Implements clause, so none of them is a member of iLanguage_KanBan; callers reach
    ''' them through LanguageOptions itself.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Kommunikations-Beschreibung' an.")>
    Public Overridable Property ListViewHeadlineCommunicationDescription_1Normal As String
        Get
            ' The getter returns the stored field as is, with no fallback. A heading that was
            ' never assigned comes back as whatever the field was initialised to.
            Return ListViewHeadlineCommunicationDescription_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored unchanged: no trimming, no length limit and no check for Nothing
            ' or an empty string. A blank heading therefore reaches the list view column as blank.
            ' The setter raises no change event, so a list view already on screen keeps its old
            ' heading until it reads the property again.
            ListViewHeadlineCommunicationDescription_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property is Overridable, a subclass can return something other than the _Private
    ''' field. Code that reads the field directly can then disagree with code that reads the
    ''' property, so read headings through the property.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Kommunikation-Anschluss (E-Mail, Telefon-Nr., Fax-Nr., o.a.)' an.")>
    Public Overridable Property ListViewHeadlineCommunicationHookup_1Normal As String
        Get
            ' This heading, the communication description heading above and the newsletter heading
            ' below are the three headings in the InitForm region. Each one reads only its own
            ' field, so they can be set in any order and none of them waits on another.
            Return ListViewHeadlineCommunicationHookup_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineCommunicationHookup_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the heading for the newsletter column of the communication list. The help text
    ''' limits it to e-mail entries, but that limit is only wording: the property accepts and
    ''' returns any string and never looks at which kind of communication an entry is.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Kommunikation-Newsletter (nur bei E-Mail)' an.")>
    Public Overridable Property ListViewHeadlineCommunicationEMailNewsletter_1Normal As String
        Get
            ' The getter reads only the newsletter field, so it never borrows text from the
            ' description or hookup headings when this one is unset.
            Return ListViewHeadlineCommunicationEMailNewsletter_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineCommunicationEMailNewsletter_1Normal_Private = value
        End Set
    End Property
#End Region '/Init Form


#Region "ucCskSearch"
    ''' <summary>
    ''' The headings from here on serve the search result lists. They follow the same pattern as
    ''' above: one String property per column, each backed by its own _Private field, with no shared
    ''' default or lookup between them. Renaming one breaks every caller and every subclass override
    ''' that uses the old name.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleNumber_1Normal As String
        Get
            ' This is the first of the customer article headings for the search results. It reads
            ' its own field and gets no value from the variant article number heading further
            ' down, even where both would carry the same caption.
            Return ListViewHeadlineSearchArticlePositionCustomerArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the heading for the customer article code column. It sits between the customer
    ''' article number and customer article description headings, but the grid sorts by name, so
    ''' where it stands in the source has no effect on where it shows in the grid.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Code' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleCode_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The five customer description headings are numbered 1 to 5 in their names and help texts,
    ''' and they are five separate properties. None of them is reached through an index, so a caller
    ''' that wants heading 3 has to name
    ''' ListViewHeadlineSearchArticlePositionCustomerArticleDescription3_1Normal directly.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Bezeichnung 1' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleDescription1_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleDescription1_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleDescription1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second customer description heading. Its value does not depend on description 1,
    ''' so leaving description 1 empty neither blanks this one nor moves its text into the first
    ''' slot.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Bezeichnung 2' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleDescription2_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleDescription2_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleDescription2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the third customer description heading. If headings 1, 2 and 4 are set and 3 is not,
    ''' this getter still returns its own field's initial value and does not take a neighbour's
    ''' text.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Bezeichnung 3' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleDescription3_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleDescription3_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleDescription3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the fourth customer description heading. As with the rest of the series, its setter
    ''' writes only its own field and leaves the other four as they were.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Bezeichnung 4' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleDescription4_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleDescription4_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleDescription4_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the fifth customer description heading, the highest number in the series. The
    ''' properties after it belong to the variant article group.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden Artikel-Bezeichnung 5' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionCustomerArticleDescription5_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionCustomerArticleDescription5_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionCustomerArticleDescription5_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Customer article headings above and variant article headings from here on are separate
    ''' properties. Setting one group never fills in the other, even where the wording is the same.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Variant Artikel-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionVariantArticleNumber_1Normal As String
        Get
            ' The variant article number heading reads its own field, separate from the customer
            ' article number field, so assigning one of the two leaves the other unchanged.
            Return ListViewHeadlineSearchArticlePositionVariantArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionVariantArticleNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This heading is for the supplier's article number of a variant. It is kept apart from the
    ''' variant's own article number heading above, so the two columns can carry different captions,
    ''' for example "Article no." and "Supplier article no.".
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Variant Artikel-Nummer des Lieferanten' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionVariantDistributorArticleNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionVariantDistributorArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionVariantDistributorArticleNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the variant article code heading, the counterpart of the customer article code
    ''' heading. The two use separate fields, so a caption that both should share has to be assigned
    ''' twice.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Variant Artikel-Code' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionVariantArticleCode_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionVariantArticleCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionVariantArticleCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the variant matchcode heading. It is separate from the general matchcode heading
    ''' further down, and changing one leaves the other as it was.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption -Variant Matchcode' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionVariantArticleMatchCode_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionVariantArticleMatchCode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionVariantArticleMatchCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only variant description heading. Unlike the customer group, variants get a
    ''' single description column, and its name carries no number even though the help text calls it
    ''' description 1.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Variant Artikel-Bezeichnung 1' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionVariantArticleDescription_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionVariantArticleDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionVariantArticleDescription_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The two stock headings are independent strings. Nothing here keeps their wording apart, so
    ''' setting both to the same text gives two columns with identical captions.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption -  Artikel Bestand verfügbar' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionStockAviable_1Normal As String
        Get
            ' The available stock heading reads only its own field. When it is unset it returns
            ' that field's initial value, not the actual stock caption below.
            Return ListViewHeadlineSearchArticlePositionStockAviable_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionStockAviable_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the actual stock heading, paired with the available stock heading above. A caller
    ''' that shows both columns reads the two properties separately, and this getter does not fall
    ''' back to the available stock text when its own field is unset.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption -  Artikel Istbestand' an.")>
    Public Overridable Property ListViewHeadlineSearchArticlePositionActualStock_1Normal As String
        Get
            Return ListViewHeadlineSearchArticlePositionActualStock_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticlePositionActualStock_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This heading and the next one are separate properties with separate fields. Setting one
    ''' leaves the other untouched.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kommunikations-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchCommunicationDescription_1Normal As String
        Get
            ' The search communication headings use the same words as the InitForm communication
            ' headings but read different fields. Changing
            ' ListViewHeadlineCommunicationDescription_1Normal therefore does not change the value
            ' returned here.
            Return ListViewHeadlineSearchCommunicationDescription_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCommunicationDescription_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The help text is word for word the same as that of the previous property. In the grid's help
    ''' pane the two entries can be told apart only by their names.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kommunikations-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchCommunicationHookup_1Normal As String
        Get
            ' This getter reads its own field, not
            ' ListViewHeadlineCommunicationHookup_1Normal_Private, so the InitForm hookup heading
            ' and this search hookup heading can differ.
            Return ListViewHeadlineSearchCommunicationHookup_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCommunicationHookup_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike its neighbours, this property is auto-implemented. It keeps its value in its own
    ''' implicit field and not in a _Private field, so anything that works with the _Private fields
    ''' does not see this heading. It also stays Nothing until something assigns it.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Kommunikations - Newsletter (E-Mail) ja/nein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_MainSearch_SearchCommunication_Newsletter As String

    ''' <summary>
    ''' The reminder headings start here. Each one is only a caption; the type or format of the
    ''' column values is decided wherever the list view is filled, not by these strings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Wiedervorlage' an.")>
    Public Overridable Property ListViewHeadlineSearchReminderDateTime_1Normal As String
        Get
            ' The reminder date heading returns exactly the stored text. A heading set to an empty
            ' string gives an untitled column, not a default caption.
            Return ListViewHeadlineSearchReminderDateTime_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderDateTime_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the reminder title heading. It and the reminder date heading above are independent,
    ''' so a caller can set the title caption whether or not the date caption has been set.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Wiedervorlage Titel' an.")>
    Public Overridable Property ListViewHeadlineSearchReminderTitle_1Normal As String
        Get
            Return ListViewHeadlineSearchReminderTitle_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchReminderTitle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the event type heading, which the cost and time headings that follow are grouped
    ''' under. It is still a plain string and passes none of its text on to them.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Ereignis-Art' an.")>
    Public Overridable Property ListViewHeadlineSearchEventType_1Normal As String
        Get
            Return ListViewHeadlineSearchEventType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The cost and time headings name columns under the event type area. Their text carries no
    ''' unit, so any currency or time unit has to be part of the heading itself if users should see
    ''' it.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Finanzieller Aufwand' an.")>
    Public Overridable Property ListViewHeadlineSearchEventTypeEventCosts_1Normal As String
        Get
            ' The event cost heading reads only its own field, so the event type heading above it
            ' never serves as a fallback caption.
            Return ListViewHeadlineSearchEventTypeEventCosts_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventTypeEventCosts_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the time effort heading, stored apart from the cost heading. Whether the cost
    ''' caption is set before or after this one makes no difference to the value returned here.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Zeitaufwand' an.")>
    Public Overridable Property ListViewHeadlineSearchEventTypeEventExpenditureOfTime_1Normal As String
        Get
            Return ListViewHeadlineSearchEventTypeEventExpenditureOfTime_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventTypeEventExpenditureOfTime_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the availability heading for the search results. It is a standalone string with no
    ''' link to the stock or communication headings, whatever their wording.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Erreichbarkeit' an.")>
    Public Overridable Property ListViewHeadlineSearchAvialability_1Normal As String
        Get
            Return ListViewHeadlineSearchAvialability_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAvialability_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the marking heading for the main master record. Its twin for the address marking
    ''' follows right after it. The two are set separately, so a list that shows both markings needs
    ''' both headings assigned.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Markierung (Haupt-Stammsatz)' an.")>
    Public Overridable Property ListViewHeadlineSearchMarkingMain_1Normal As String
        Get
            Return ListViewHeadlineSearchMarkingMain_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchMarkingMain_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the address marking heading. If only the main marking heading is set, this getter
    ''' still returns its own field's initial value and does not borrow the main marking text.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Markierung (Adresse)' an.")>
    Public Overridable Property ListViewHeadlineSearchMarkingAddress_1Normal As String
        Get
            Return ListViewHeadlineSearchMarkingAddress_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchMarkingAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the main ID heading. The caption is text only: nothing in this property ties it to
    ''' the key values in the column or checks that it differs from the other headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Haupt-ID' an.")>
    Public Overridable Property ListViewHeadlineSearchMainIdKey_1Normal As String
        Get
            Return ListViewHeadlineSearchMainIdKey_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchMainIdKey_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the article serial number heading. It is independent of the article ID heading
    ''' below, even though both label article identifiers.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Seriennummer' an.")>
    Public Overridable Property ListViewHeadlineSearchArticleSerialNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleSerialNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleSerialNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the article ID heading. It and the main ID heading above are different properties,
    ''' so a result list that shows both keys can label them differently.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Id' an.")>
    Public Overridable Property ListViewHeadlineSearchArticleIdKey_1Normal As String
        Get
            Return ListViewHeadlineSearchArticleIdKey_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchArticleIdKey_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the general matchcode heading for the search results. It is stored apart from the
    ''' variant matchcode heading earlier on.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Matchcode' an.")>
    Public Overridable Property ListViewHeadlineSearchMatchcode_1Normal As String
        Get
            Return ListViewHeadlineSearchMatchcode_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchMatchcode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the address kind heading, 'Adress-Art' in the help text. Like every heading in the
    ''' group it is free text, and the property keeps no list of valid address kinds.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Adress-Art' an.")>
    Public Overridable Property ListViewHeadlineSearchAddressCharacter_1Normal As String
        Get
            Return ListViewHeadlineSearchAddressCharacter_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAddressCharacter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Sum, sales, net sales, quantity and average price each have their own heading. The strings
    ''' hold no formatting rule, so changing a caption never changes how the numbers in that column
    ''' are shown.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Summe' an.")>
    Public Overridable Property ListViewHeadlineSearchSum_1Normal As String
        Get
            ' The sum heading comes first among the figure headings. Its setter has no side
            ' effects, so assigning all five figure headings in any order gives the same result.
            Return ListViewHeadlineSearchSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the sales volume heading. Its net counterpart follows and has its own field, so the
    ''' two captions can differ, and both have to be set for a list that shows both columns.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Umsatz' an.")>
    Public Overridable Property ListViewHeadlineSearchSalesVolume_1Normal As String
        Get
            Return ListViewHeadlineSearchSalesVolume_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSalesVolume_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the net sales heading. When it is unset it does not fall back to the sales volume
    ''' caption, because the getter returns only this field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Umsatz-Netto' an.")>
    Public Overridable Property ListViewHeadlineSearchSalesVolumeNet_1Normal As String
        Get
            Return ListViewHeadlineSearchSalesVolumeNet_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSalesVolumeNet_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the quantity heading, 'Menge' in the help text. It is stored and returned unchanged
    ''' like the rest.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Menge' an.")>
    Public Overridable Property ListViewHeadlineSearchLot_1Normal As String
        Get
            Return ListViewHeadlineSearchLot_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchLot_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the average price heading, the last of the figure headings. It is independent of the
    ''' sum heading even though both label aggregate figures.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Preis-Durchschnitt' an.")>
    Public Overridable Property ListViewHeadlineSearchSalesPriceAVG_1Normal As String
        Get
            Return ListViewHeadlineSearchSalesPriceAVG_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchSalesPriceAVG_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The three count headings cover events, documents and agreements. Each one is set on its own;
    ''' none is derived from another.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Anzahl Ereignisse' an.")>
    Public Overridable Property ListViewHeadlineSearchEventCount_1Normal As String
        Get
            ' The event count heading reads its own field only, so leaving it unset never makes it
            ' show the document or agreement count caption.
            Return ListViewHeadlineSearchEventCount_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchEventCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the document count heading, set independently of the event and agreement count
    ''' headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Anzahl Belege' an.")>
    Public Overridable Property ListViewHeadlineSearchDocumentCount_1Normal As String
        Get
            Return ListViewHeadlineSearchDocumentCount_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDocumentCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the agreement count heading, the third count heading. Like the two before it, its
    ''' getter returns only its own field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Anzahl Verträge' an.")>
    Public Overridable Property ListViewHeadlineSearchAgreementCount_1Normal As String
        Get
            Return ListViewHeadlineSearchAgreementCount_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAgreementCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the agent type heading. The agent, association, user, producer and object headings
    ''' that follow are each a separate property with their own field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchAgentType_1Normal As String
        Get
            Return ListViewHeadlineSearchAgentType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAgentType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the agent number heading, the partner of the agent type heading. The pair is not
    ''' kept in step, so setting one leaves the other at its earlier value.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchAgentNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchAgentNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAgentNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the association type heading. Its number counterpart follows directly.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Verband-Art' an.")>
    Public Overridable Property ListViewHeadlineSearchAssociationType_1Normal As String
        Get
            Return ListViewHeadlineSearchAssociationType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAssociationType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the association number heading. It is separate from the agent number heading,
    ''' although both label a number column.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Verband-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchAssociationNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchAssociationNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchAssociationNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the user type heading. Its number counterpart comes after the producer and object
    ''' headings, and in code the two are no more linked than they would be side by side.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mitarbeiter-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchUserType_1Normal As String
        Get
            Return ListViewHeadlineSearchUserType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchUserType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the producer type heading. No producer number heading appears among these properties
    ''' to pair with it.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Hersteller-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchProducerType_1Normal As String
        Get
            Return ListViewHeadlineSearchProducerType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchProducerType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the object type heading. It stands alone, as the producer type heading does.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Objekt-Type' an.")>
    Public Overridable Property ListViewHeadlineSearchObjectType_1Normal As String
        Get
            Return ListViewHeadlineSearchObjectType_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchObjectType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the user number heading, the counterpart of the user type heading several properties
    ''' above. Setting one still leaves the other untouched.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mitarbeiter-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchUserNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchUserNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchUserNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Customer and supplier headings are parallel sets with matching suffixes. Each is its own
    ''' property, so a change to a customer heading does not carry over to the matching supplier
    ''' heading.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerNumber_1Normal As String
        Get
            ' The customer number heading reads only its own field, so
            ' ListViewHeadlineSearchDistributorNumber_1Normal keeps its own text whatever is
            ' assigned here.
            Return ListViewHeadlineSearchCustomerNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer debitor number heading, separate from the customer number heading. A
    ''' list that shows both columns needs both headings set.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Debitor-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerDebitorNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerDebitorNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerDebitorNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer category heading. Its supplier counterpart is
    ''' ListViewHeadlineSearchDistributorCategory_1Normal further down.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Kategorie' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerCategory_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerCategory_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerCategory_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer contact info heading.
    ''' ListViewHeadlineSearchDistributorContactInfo_1Normal matches it on the supplier side.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Kontakt-Info' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerContactInfo_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerContactInfo_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerContactInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of three numbered customer other-info headings. As in the customer
    ''' description series, each number has its own property and field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Sonstige Info 1' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerOtherInfo1_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerOtherInfo1_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerOtherInfo1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the second other-info heading. When it is unset it does not fall back to info 1.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Sonstige Info 2' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerOtherInfo2_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerOtherInfo2_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerOtherInfo2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the third and highest-numbered other-info heading. Its getter and setter touch only
    ''' its own field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Sonstige Info 3' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerOtherInfo3_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerOtherInfo3_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerOtherInfo3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the customer lock info heading. The caption only names the column; nothing in this
    ''' property reads any lock state.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Sperr-Info' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerLockInfo_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerLockInfo_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerLockInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the EDI identifier heading. Its help text does not mention customers, but the
    ''' property name places it with the customer headings.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - EDI-Kennung' an.")>
    Public Overridable Property ListViewHeadlineSearchCustomerEDIIdentifier_1Normal As String
        Get
            Return ListViewHeadlineSearchCustomerEDIIdentifier_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchCustomerEDIIdentifier_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier number heading, the first of the supplier set. It mirrors
    ''' ListViewHeadlineSearchCustomerNumber_1Normal without sharing its field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchDistributorNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier debitor number heading. It mirrors the customer debitor number heading.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Debitor-Nummer' an.")>
    Public Overridable Property ListViewHeadlineSearchDistributorDebitorNumber_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorDebitorNumber_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorDebitorNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier category heading. It is assigned on its own, apart from the customer
    ''' category heading.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Kategorie' an.")>
    Public Overridable Property ListViewHeadlineSearchDistributorCategory_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorCategory_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorCategory_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the supplier contact info heading and the last heading in the search region. Like
    ''' the others, it is read and written only through its own field.
    ''' </summary>
    <Category("ListViewHeadline")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant-Kontakt-Info' an.")>
    Public Overridable Property ListViewHeadlineSearchDistributorContactInfo_1Normal As String
        Get
            Return ListViewHeadlineSearchDistributorContactInfo_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadlineSearchDistributorContactInfo_1Normal_Private = value
        End Set
    End Property

#End Region '/ucSearch

#End Region ' List-View Elemente

#End Region 'Public Properties

End Class
