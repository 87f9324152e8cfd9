' Holds localized texts for several screens in one part of the LanguageOptions class: message
' templates for event templates, headings, status labels, buttons and list-view column headers for
' the article commission list, and captions for general price information, reliability and
' employee employment info. Each property passes straight through to a backing field. The getter
' returns the stored value, and the setter overwrites it with no validation, trimming or
' placeholder substitution. The attributes serve the component model: CategoryAttribute groups
' entries in a property grid, DescriptionAttribute supplies the German help text, and
' DesignerSerializationVisibility.Content has a designer serializer write the value's contents
' instead of assigning the object reference.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "EventTemplate"
    ''' <summary>
    ''' The description is joined with &amp; and vbNewLine, so the placeholder note shows on its own
    ''' line in the property grid help. Attribute arguments must be constant expressions, and this
    ''' concatenation of constant strings qualifies, so it is fixed at compile time.
    ''' </summary>
    <CategoryAttribute("EventTemplate"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Löschen' ein." &
                          vbNewLine &
                          "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventTemplate_Delete As String
        Get
            ' Returns the template exactly as stored. A value such as "A#return#B" comes back with
            ' the literal #return# marker still in it, because no line-break replacement happens
            ' in this property.
            Return _msg_EventTemplate_Delete
        End Get
        Set(value As String)
            ' There is no check for Nothing or empty text. Whatever is assigned replaces the
            ' previous template outright and is what the next read returns.
            _msg_EventTemplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This description lists three placeholders (#return#, #Zeit# and #Benutzer#). The delete and
    ''' duplicate-record messages next to it mention only #return#, so translators should keep these
    ''' extra tokens only in this template.
    ''' </summary>
    <CategoryAttribute("EventTemplate"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Bereits Gelöscht' ein." &
                          vbNewLine &
                          "Platzhalter #return# - für Umbruch, " &
                          "#Zeit# - für Löschdatum und Zeit, " &
                          "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventTemplate_Killed As String
        Get
            ' The template comes back raw. For "Gelöscht am #Zeit# von #Benutzer#", both tokens
            ' remain in the returned string unchanged.
            Return _msg_EventTemplate_Killed
        End Get
        Set(value As String)
            ' Assigning replaces the whole template with no merge, so a new text that leaves out
            ' #Zeit# or #Benutzer# simply no longer contains them when read back.
            _msg_EventTemplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The property grid groups these entries under exactly "EventTemplate".
    ''' </summary>
    <CategoryAttribute("EventTemplate"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Bereits Vorhanden' ein." &
                          vbNewLine &
                          "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_EventTemplate_DoubleRecord As String
        Get
            ' Since the property is Overridable, calls go through virtual dispatch. A derived
            ' class that overrides this getter changes the text seen through any LanguageOptions
            ' reference to that object.
            Return _msg_EventTemplate_DoubleRecord
        End Get
        Set(value As String)
            _msg_EventTemplate_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Main_ArticleCommissionList"
    ''' <summary>
    ''' Unlike the column headers further down, this headline is typed Text. With
    ''' DesignerSerializationVisibility.Content, a designer therefore serializes the members of the
    ''' Text value rather than a single string literal.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikel im Kommissionslager - Überschrift' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleCommissionList_Headline_Register As Text
        Get
            ' Returns the stored Text value as is; nothing here builds or fills in a default.
            Return _lbl_Main_ArticleCommissionList_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Main_ArticleCommissionList_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The two status captions, for searching data and for selection, are separate properties.
    ''' Setting one never changes the other.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikel im Kommissionslager - Bearbeitungsstatus Suche Daten' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleCommissionList_Status_Search As Text
        Get
            Return _lbl_Main_ArticleCommissionList_Status_Search
        End Get
        Set(value As Text)
            _lbl_Main_ArticleCommissionList_Status_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the search-status label: a Text value filed under the
    ''' Main_ArticleCommissionList category.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Haupt - Artikel im Kommissionslager - Bearbeitungsstatus Auswahl' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_ArticleCommissionList_Status_Select As Text
        Get
            Return _lbl_Main_ArticleCommissionList_Status_Select
        End Get
        Set(value As Text)
            _lbl_Main_ArticleCommissionList_Status_Select = value
        End Set
    End Property

    ''' <summary>
    ''' Buttons in this file use TextType, labels and the text-field entries use Text, and column
    ''' headers and messages use String. Code that copies values between properties must match these
    ''' three distinct types.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikel im Kommissionslager' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleCommissionList As TextType
        Get
            Return _btn_Main_ArticleCommissionList
        End Get
        Set(value As TextType)
            _btn_Main_ArticleCommissionList = value
        End Set
    End Property

    ''' <summary>
    ''' The refresh button caption is kept apart from the cancel caption below, so each button can
    ''' be relabeled on its own.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikel im Kommissionslager - Aktualisierung der Anzeige' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleCommissionList_Refresh As TextType
        Get
            Return _btn_Main_ArticleCommissionList_Refresh
        End Get
        Set(value As TextType)
            _btn_Main_ArticleCommissionList_Refresh = value
        End Set
    End Property

    ''' <summary>
    ''' The description ties this caption to cancelling the data compilation. Only the text lives
    ''' here; nothing in this property starts or stops any operation.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Artikel im Kommissionslager - Abbruch der Datenzusammenstellung' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_ArticleCommissionList_Cancel As TextType
        Get
            Return _btn_Main_ArticleCommissionList_Cancel
        End Get
        Set(value As TextType)
            _btn_Main_ArticleCommissionList_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' Column headers are plain Strings. A property grid sorts entries alphabetically within a
    ''' category by default, so these appear there in name order, not in declaration order.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelnummer' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleNumber As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The description refers to the distributor's article number. This is a separate header from
    ''' the article number above, and both can be set to different texts.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Lieferant-Artikelnummer' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_DistributorArticleNumber As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_DistributorArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_DistributorArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the header text for the article code column as given in the description; the setter
    ''' stores it unchanged.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikel-Code' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleCode As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' The header for the matchcode column, stored and returned unchanged like the other column
    ''' texts.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Matchcode' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_MatchCode As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_MatchCode
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_MatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' Five numbered description headers follow, 1 through 5. Each has its own backing field, so
    ''' filling one does not affect the others.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelbezeichnung 1' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleDescription1 As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleDescription1
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second of the five description headers, independent of the first.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelbezeichnung 2' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleDescription2 As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleDescription2
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third description header, following the same get/set pattern.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelbezeichnung 3' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleDescription3 As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth description header; assigning it leaves headers 1 to 3 and 5 untouched.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelbezeichnung 4' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleDescription4 As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the numbered description headers.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Artikelbezeichnung 5' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_ArticleDescription5 As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the distributor column. It is distinct from the distributor article number header
    ''' above.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Lieferant' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Distributor As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Distributor
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Despite the property name, its description ties this header to the quantity column (Menge).
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Menge' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Lot As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Lot
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' The description labels this column as an average price, so the header text should reflect an
    ''' average rather than a unit price.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Preis (Durchschnitt)' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Price As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Price
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Price = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the sum column. The discount sums and the net sum below each have their own
    ''' header properties.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Summe' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Sum As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Sum
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' First of two discount-sum headers. The second, below, is a separate property with its own
    ''' text.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Rabatt-Summe' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_AllowanceSum As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_AllowanceSum
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' The second discount-sum header. It is read and written independently of the first, so
    ''' changing one leaves the other as it was.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Rabatt-Summe 2' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Allowance2Sum As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Allowance2Sum
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Allowance2Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Header for the net sum column; stored and returned unchanged like every String header in
    ''' this region.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Netto-Summe' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_Net As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_Net
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_Net = value
        End Set
    End Property

    ''' <summary>
    ''' Although the property name mentions a document date, its description labels this column as
    ''' the date of the last movement.
    ''' </summary>
    <CategoryAttribute("Main_ArticleCommissionList"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Artikel im Kommissionslager - Datum letzter Bewegung' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ArticleCommissionList_LastDocumentDate As String
        Get
            Return _lsv_clm_Main_ArticleCommissionList_LastDocumentDate
        End Get
        Set(value As String)
            _lsv_clm_Main_ArticleCommissionList_LastDocumentDate = value
        End Set
    End Property

#End Region

#Region "Main_GeneralPriceInformation"
    ''' <summary>
    ''' The category text comes from "Main_GeneralPriceInformation", not from the
    ''' description, so the "Stammsatz" wording in the description does not affect grouping.
    ''' </summary>
    <CategoryAttribute("Main_GeneralPriceInformation"),
    DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz - Allgemeine Preisinformation' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_GeneralPriceInformation As TextType
        Get
            ' Returns the stored button caption without change; the category attribute affects
            ' only grouping in the property grid, not the value.
            Return _btn_Main_GeneralPriceInformation
        End Get
        Set(value As TextType)
            _btn_Main_GeneralPriceInformation = value
        End Set
    End Property

    ''' <summary>
    ''' This region and Main_Reliability hold the same five kinds of entry: a button, a headline
    ''' label, a text label, a text-field entry and a delete message. Translations can be done in
    ''' parallel between the two.
    ''' </summary>
    <CategoryAttribute("Main_GeneralPriceInformation"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Allgemeine Preisinformation - Überschrift' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_GeneralPriceInformation_Headline As Text
        Get
            Return _lbl_Main_GeneralPriceInformation_Headline
        End Get
        Set(value As Text)
            _lbl_Main_GeneralPriceInformation_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption and the text-field entry below are two separate Text properties, even
    ''' though their descriptions name the same element.
    ''' </summary>
    <CategoryAttribute("Main_GeneralPriceInformation"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Allgemeine Preisinformation - Text' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_GeneralPriceInformation_Text As Text
        Get
            Return _lbl_Main_GeneralPriceInformation_Text
        End Get
        Set(value As Text)
            _lbl_Main_GeneralPriceInformation_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The description speaks of the text field, not a label. This entry is still typed Text like
    ''' the labels and is stored unchanged.
    ''' </summary>
    <CategoryAttribute("Main_GeneralPriceInformation"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Allgemeine Preisinformation - Text' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_GeneralPriceInformation_Text As Text
        Get
            Return _txt_Main_GeneralPriceInformation_Text
        End Get
        Set(value As Text)
            _txt_Main_GeneralPriceInformation_Text = value
        End Set
    End Property

    ''' <summary>
    ''' A delete message using only the #return# placeholder. The marker is kept literally in the
    ''' stored String.
    ''' </summary>
    <CategoryAttribute("Main_GeneralPriceInformation"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz - Allgemeine Preisinformation - Löschen' ein." &
                          vbNewLine &
                          "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_GeneralPriceInformation_Delete As String
        Get
            Return _msg_Main_GeneralPriceInformation_Delete
        End Get
        Set(value As String)
            _msg_Main_GeneralPriceInformation_Delete = value
        End Set
    End Property
#End Region

#Region "Main_Reliability"
    ''' <summary>
    ''' Grouped under the Main_Reliability category.
    ''' </summary>
    <CategoryAttribute("Main_Reliability"),
     DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz - Information zur Zuverlässigkeit' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Reliability As TextType
        Get
            ' Returns the reliability button caption as stored; the TextType value is not copied
            ' or altered here.
            Return _btn_Main_Reliability
        End Get
        Set(value As TextType)
            _btn_Main_Reliability = value
        End Set
    End Property

    ''' <summary>
    ''' The headline label for the reliability view, kept in its own backing field separate from the
    ''' general price headline.
    ''' </summary>
    <CategoryAttribute("Main_Reliability"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Information zur Zuverlässigkeit - Überschrift' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Reliability_Headline As Text
        Get
            Return _lbl_Main_Reliability_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Reliability_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The label caption and the text-field entry that follows stay independent; assigning one does
    ''' not change the other.
    ''' </summary>
    <CategoryAttribute("Main_Reliability"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Stammsatz - Information zur Zuverlässigkeit - Text' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Reliability_Text As Text
        Get
            Return _lbl_Main_Reliability_Text
        End Get
        Set(value As Text)
            _lbl_Main_Reliability_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The text-field entry for reliability, typed Text like its counterpart in
    ''' Main_GeneralPriceInformation.
    ''' </summary>
    <CategoryAttribute("Main_Reliability"),
     DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Information zur Zuverlässigkeit - Text' ein."),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Reliability_Text As Text
        Get
            Return _txt_Main_Reliability_Text
        End Get
        Set(value As Text)
            _txt_Main_Reliability_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other delete messages, this template keeps #return# literally; replacing it is not
    ''' done by this property.
    ''' </summary>
    <CategoryAttribute("Main_Reliability"),
     DescriptionAttribute("Hier geben Sie die Nachricht für 'Stammsatz - Information zur Zuverlässigkeit - Löschen' ein." &
                          vbNewLine &
                          "Platzhalter #return# - für Umbruch"),
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Reliability_Delete As String
        Get
            Return _msg_Main_Reliability_Delete
        End Get
        Set(value As String)
            _msg_Main_Reliability_Delete = value
        End Set
    End Property
#End Region

#Region "Main_User_EmploymentInfo"
    ''' <summary>
    ''' Category text is resolved by "Main_User_EmploymentInfo" at compile time.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Mitarbeiter - Beschäftigungsinfo' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_User_EmploymentInfo As TextType
        Get
            ' Returns the button caption for employment info without change; the setter below
            ' accepts any TextType value, including Nothing.
            Return _btn_Main_User_EmploymentInfo
        End Get
        Set(value As TextType)
            _btn_Main_User_EmploymentInfo = value
        End Set
    End Property
    ''' <summary>
    ''' The page headline is kept apart from the listing headline that follows; both are Text values
    ''' in the same category.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Überschrift' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Headline As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Headline
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Its description marks this as the heading for the listing, which is distinct from the page
    ''' headline above.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Überschrift - Auflistung' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Register_Headline As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Register_Headline
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Register_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' The name says holidays, but the description frames this label as employment info in days.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Beschäftigungsinfo (Tage)' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Holidays As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Holidays
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Holidays = value
        End Set
    End Property
    ''' <summary>
    ''' Label for the period the employment info covers; stored and returned unchanged.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum des Beschäftigungsinfos' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Period As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Period
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Period = value
        End Set
    End Property
    ''' <summary>
    ''' The label caption for working days, a Text value like the other labels in this region.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Arbeitstage' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Workday As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Workday
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Workday = value
        End Set
    End Property
    ''' <summary>
    ''' The description calls this a remark (Bemerkung). This region holds no delete message, unlike
    ''' the two regions before it.
    ''' </summary>
    <CategoryAttribute("Main_User_EmploymentInfo"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Bemerkung' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_User_EmploymentInfo_Info As Text
        Get
            Return _lbl_Main_User_EmploymentInfo_Info
        End Get
        Set(value As Text)
            _lbl_Main_User_EmploymentInfo_Info = value
        End Set
    End Property
#End Region

End Class
