Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Properties"

#Region "Article_Serial"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_DeliveryDate As String
        Get
            ' Returns the stored caption unchanged. There is no fallback to a default text, so if
            ' the field holds Nothing or an empty string, callers get exactly that.
            Return _lsv_clm_Article_Serial_Document_DeliveryDate
        End Get
        Set(value As String)
            ' The value is stored without trimming or checks. Nothing, an empty string, or a
            ' caption that repeats another column's caption are all accepted as they are.
            _lsv_clm_Article_Serial_Document_DeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_DeliveryNumber As String
        Get
            ' As with the other column captions, this hands back the field as is, with no default
            ' substituted.
            Return _lsv_clm_Article_Serial_Document_DeliveryNumber
        End Get
        Set(value As String)
            ' No validation is done here, so an edit in the settings grid takes effect on the
            ' field right away, whatever its content.
            _lsv_clm_Article_Serial_Document_DeliveryNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_BillDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_BillDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_BillDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_BillNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_BillNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_BillNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_CreditDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_CreditDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_CreditDate = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Serial_Document_CreditNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_CreditNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_CreditNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - löschen' an.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - löschen' an.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_Serial_Delete As Menu
        Get
            ' This entry carries Category "Menu", so the settings grid lists it under Menu rather
            ' than Article_Serial, even though it sits in this region.
            Return _mnu_Article_Serial_Delete
        End Get
        Set(value As Menu)
            ' The setter replaces the held Menu value as a whole. It does not merge the new value
            ' with the previous one.
            _mnu_Article_Serial_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummer(n) erneut freigeben nach Gutschrift' an.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummer(n) erneut freigeben nach Gutschrift' an.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_Serial_NewFree As Menu
        Get
            ' This is grouped under "Menu" in the grid like the other mnu_ entries, independent of
            ' the region it is written in.
            Return _mnu_Article_Serial_NewFree
        End Get
        Set(value As Menu)
            ' Nothing is checked here, so a Nothing assigned from the grid or from code is stored
            ' and returned as is.
            _mnu_Article_Serial_NewFree = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummern fortlaufend erzeugen' an.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummern fortlaufend erzeugen' an.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_Serial_SetAutomaticSerialNumber As Menu
        Get
            ' This is the caption entry for the sequential serial-number menu. It is grouped under
            ' "Menu" by its Category attribute.
            Return _mnu_Article_Serial_SetAutomaticSerialNumber
        End Get
        Set(value As Menu)
            _mnu_Article_Serial_SetAutomaticSerialNumber = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Löschen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_Delete As String
        Get
            ' The #return# token stays in the returned text as literal characters. This getter
            ' does not turn it into a line break.
            Return _msg_Article_Serial_Delete
        End Get
        Set(value As String)
            ' The setter does not look for #return#. A translation that leaves it out is stored as
            ' typed and simply has no break at that point.
            _msg_Article_Serial_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Bereits Gelöscht' ein.
    ''' <para>Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_Killed As String
        Get
            ' #return#, #Zeit# and #Benutzer# come back as literal tokens. None of them is filled
            ' in by this getter.
            Return _msg_Article_Serial_Killed
        End Get
        Set(value As String)
            ' A text missing #Zeit# or #Benutzer# is accepted without complaint. The tokens must
            ' be typed exactly as the hint lists them for the message to carry those parts.
            _msg_Article_Serial_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Doppelte Seriennummer' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Doppelte Seriennummer' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_DoubleArticle As String
        Get
            Return _msg_Article_Serial_DoubleArticle
        End Get
        Set(value As String)
            ' Only #return# is named in the hint for this message. Other #...# tokens typed here
            ' are kept as plain text by this setter.
            _msg_Article_Serial_DoubleArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Seriennummer wird bereits verwendet' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Seriennummer wird bereits verwendet' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition As String
        Get
            Return _msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition
        End Get
        Set(value As String)
            ' The property name repeats "Article_Serial" twice. It must stay spelled exactly like
            ' the base declaration, or Overrides no longer finds the member to override.
            _msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Korrekt ausgeführt' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_Automatic_OK As String
        Get
            Return _msg_Article_Serial_Automatic_OK
        End Get
        Set(value As String)
            ' The stored text is used as given. Nothing here adds counts or numbers to the success
            ' message.
            _msg_Article_Serial_Automatic_OK = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Fehlgeschlagen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Serial_Automatic_Failed As String
        Get
            Return _msg_Article_Serial_Automatic_Failed
        End Get
        Set(value As String)
            ' As with the success message, the failure text is stored raw, with #return# kept as a
            ' token.
            _msg_Article_Serial_Automatic_Failed = value
        End Set
    End Property

#End Region

#Region "Article_Set"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Set As TextType
        Get
            ' This property is declared As TextType, unlike the Text-typed labels that follow. The
            ' override has to keep the same type as the member it overrides in LanguageOptions.
            Return _btn_Article_Set
        End Get
        Set(value As TextType)
            ' The setter stores the TextType value it receives. It does not copy individual parts
            ' into an existing instance.
            _btn_Article_Set = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_Headline As Text
        Get
            ' The name and type of each override must match the base member exactly. Renaming or
            ' retyping it here alone stops the class from compiling.
            Return _lbl_Article_Set_Headline
        End Get
        Set(value As Text)
            ' Assigning Nothing is accepted. The getter then returns Nothing to every caller of
            ' this label text.
            _lbl_Article_Set_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_Register As Text
        Get
            Return _lbl_Article_Set_Register
        End Get
        Set(value As Text)
            _lbl_Article_Set_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Zugehöriger Artikel' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Zugehöriger Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_Article As Text
        Get
            ' The label and the text field for the related article are separate properties (lbl_
            ' here, txt_ further down). Editing one does not change the other.
            Return _lbl_Article_Set_Article
        End Get
        Set(value As Text)
            _lbl_Article_Set_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Menge des zugehörigen Artikels' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Menge des zugehörigen Artikels' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_Lot As Text
        Get
            ' "Lot" in these names is the quantity of the related article in the set, going by the
            ' hint. The label and the text field each keep their own value.
            Return _lbl_Article_Set_Lot
        End Get
        Set(value As Text)
            _lbl_Article_Set_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift der Summen des Artikel-Set' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift der Summen des Artikel-Set' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumHeadline As Text
        Get
            ' This is the heading above the set's totals. The individual totals below each have
            ' their own property.
            Return _lbl_Article_Set_SumHeadline
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumHeadline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Menge' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Menge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumLot As Text
        Get
            Return _lbl_Article_Set_SumLot
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumLot = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumSalesSum As Text
        Get
            ' The SalesSum and BaseSum labels are distinct properties. Each needs its own
            ' translation, even though their grid hints read alike.
            Return _lbl_Article_Set_SumSalesSum
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumSalesSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumBaseSum As Text
        Get
            Return _lbl_Article_Set_SumBaseSum
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumBaseSum = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Gewicht' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Gewicht' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumWeight As Text
        Get
            Return _lbl_Article_Set_SumWeight
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumWeight = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Volumen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Volumen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Set_SumVolume As Text
        Get
            Return _lbl_Article_Set_SumVolume
        End Get
        Set(value As Text)
            _lbl_Article_Set_SumVolume = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Zugehöriger Artikel' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Zugehöriger Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Set_Article As Text
        Get
            ' This is the text-field caption, as opposed to lbl_Article_Set_Article above. Both
            ' are Text-typed and stored independently.
            Return _txt_Article_Set_Article
        End Get
        Set(value As Text)
            _txt_Article_Set_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Menge des zugehörigen Artikels' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Menge des zugehörigen Artikels' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Set_Lot As Text
        Get
            Return _txt_Article_Set_Lot
        End Get
        Set(value As Text)
            _txt_Article_Set_Lot = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleMatchcode As String
        Get
            ' The list-view column captions in this region are plain Strings, not Text. They can
            ' be edited directly in the grid without expanding a sub-object.
            Return _lsv_clm_Article_Set_ArticleMatchcode
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 1' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleDescription1 As String
        Get
            ' Descriptions 1 to 5 are five separate column captions, one property each. Changing
            ' one leaves the other four as they were.
            Return _lsv_clm_Article_Set_ArticleDescription1
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleDescription1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 2' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleDescription2 As String
        Get
            Return _lsv_clm_Article_Set_ArticleDescription2
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 3' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleDescription3 As String
        Get
            Return _lsv_clm_Article_Set_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 4' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleDescription4 As String
        Get
            Return _lsv_clm_Article_Set_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 5' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleDescription5 As String
        Get
            Return _lsv_clm_Article_Set_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleNumber As String
        Get
            ' This is the article's own number column. The supplier's article number has its own
            ' property just below.
            Return _lsv_clm_Article_Set_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer des Lieferanten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer des Lieferanten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleNumberDistributor As String
        Get
            Return _lsv_clm_Article_Set_ArticleNumberDistributor
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleNumberDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Code' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Code' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_ArticleCode As String
        Get
            Return _lsv_clm_Article_Set_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel IST-Bestand bisher' ein.
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel IST-Bestand bisher' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Set_Lot As String
        Get
            ' The grid hint reads "IST-Bestand bisher" for this column, so it is not the set
            ' quantity held by lbl_/txt_Article_Set_Lot.
            Return _lsv_clm_Article_Set_Lot
        End Get
        Set(value As String)
            _lsv_clm_Article_Set_Lot = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Set-Artikel - Löschen' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Set-Artikel - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_Delete As String
        Get
            ' The delete prompt for a set article is returned with #return# unexpanded, like the
            ' serial-number messages.
            Return _msg_Article_Set_Delete
        End Get
        Set(value As String)
            _msg_Article_Set_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Set-Artikel - Bereits Gelöscht' ein.
    ''' <para>Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Set-Artikel - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_Killed As String
        Get
            ' #Zeit# and #Benutzer# stay as literal tokens in the returned text. This getter fills
            ' in no date, time or user.
            Return _msg_Article_Set_Killed
        End Get
        Set(value As String)
            ' A translation without these tokens is stored as is. The tokens are not checked or
            ' added back.
            _msg_Article_Set_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel-Set - Artikel - Doppelte Artikelerfassung' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Set - Artikel - Doppelte Artikelerfassung' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_DoubleArticle As String
        Get
            ' The duplicate-article message is stored raw. Only #return# is listed as a token for
            ' it.
            Return _msg_Article_Set_DoubleArticle
        End Get
        Set(value As String)
            _msg_Article_Set_DoubleArticle = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Varianten-Artikel - Artikel ist Varianten-Artikel - Selektion daher nicht möglich' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Varianten-Artikel - Artikel ist Varianten-Artikel - Selektion daher nicht möglich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_ArticleVariante_SelectionNotPossible As String
        Get
            ' This entry is in Category "Article", so the settings grid shows it under Article,
            ' not Article_Set, despite its place in this region.
            Return _msg_Article_ArticleVariante_SelectionNotPossible
        End Get
        Set(value As String)
            _msg_Article_ArticleVariante_SelectionNotPossible = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Varianten-Artikel - Kein gültiger Varianten-Artikel' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Varianten-Artikel - Kein gültiger Varianten-Artikel' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_NoArticleVariante As String
        Get
            ' This message and the one above use different Categories. Search the grid under both
            ' when translating the variant-article texts.
            Return _msg_Article_Set_NoArticleVariante
        End Get
        Set(value As String)
            _msg_Article_Set_NoArticleVariante = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Set-Artikel - Kein gültiger SET-Artikel' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Set-Artikel - Kein gültiger SET-Artikel' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_NoSetArticle As String
        Get
            Return _msg_Article_Set_NoSetArticle
        End Get
        Set(value As String)
            _msg_Article_Set_NoSetArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Seriennumemr-Artikel - Kein gültiger Artikel für die Seriennummern-Verwaltung' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Seriennumemr-Artikel - Kein gültiger Artikel für die Seriennummern-Verwaltung' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_NoSerialNumberArticle As String
        Get
            ' The hint's wording for this message is taken over as it stands. The property stores
            ' whatever text the grid delivers.
            Return _msg_Article_Set_NoSerialNumberArticle
        End Get
        Set(value As String)
            _msg_Article_Set_NoSerialNumberArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Set-Artikel - Kein eigenständiger Artikel' ein.
    ''' <para>Platzhalter #return# - für Umbruch</para>
    ''' </summary>
    <System.ComponentModel.Category("Article_Set")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Set-Artikel - Kein eigenständiger Artikel' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Set_SetArticleAboutArticle As String
        Get
            ' This is the last override in the Article_Set region. Like the rest, it holds the
            ' text with no validation, trimming or default.
            Return _msg_Article_Set_SetArticleAboutArticle
        End Get
        Set(value As String)
            _msg_Article_Set_SetArticleAboutArticle = value
        End Set
    End Property
#End Region

#End Region

End Class
