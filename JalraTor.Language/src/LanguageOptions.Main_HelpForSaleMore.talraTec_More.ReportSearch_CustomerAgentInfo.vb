' Stores the caption texts for a language options class as plain get/set properties, each reading
' and writing exactly one private field. The properties fall into four Category groups: a visit
' view whose captions are plain Strings, a sales-help screen, and two report search filters, the
' last three typed as Text. The Category and Description attributes decide where and how each
' property appears in a PropertyGrid. Accessors hold no logic beyond the field access, so no call
' order is required and no property depends on another. None of these properties has an Implements
' clause, so none of them fills an iLanguage_KanBan member directly.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Eigenschaften"

#Region "talraTec_More"

    ''' <summary>
    ''' [de] TabPage-Unterschrift
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung der TabPage für 'MORE - Unterschrift' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_TpSignature As String
        Get
            ' Returns the field exactly as stored and supplies no fallback. Until something
            ' assigns it, a String field reads as Nothing, and callers that put it straight into a
            ' tab page caption will show it that way.
            Return _Other_talraTec_More_ViewVisit_TpSignature
        End Get
        Set(value As String)
            ' Stores the value without any check, so Nothing or an empty string is kept and
            ' returned by the getter. Because the property is Overridable, an Overrides version
            ' replaces Get and Set together; a subclass that moves the storage must change both
            ' sides.
            _Other_talraTec_More_ViewVisit_TpSignature = value
        End Set
    End Property

    ''' <summary>
    ''' [de] TabPage-Fotos
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung der TabPage für 'MORE - Fotos' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_TpPhotos As String
        Get
            ' The photos tab caption has its own field, apart from the signature tab caption
            ' above. Changing one tab's text never changes the other.
            Return _Other_talraTec_More_ViewVisit_TpPhotos
        End Get
        Set(value As String)
            ' A plain store that raises no change notification. A tab page already showing the old
            ' caption is not updated by this assignment alone.
            _Other_talraTec_More_ViewVisit_TpPhotos = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Ja
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Ja' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_Yes As String
        Get
            ' Yes and No are separate String fields, not one pair. A caller that shows both words
            ' for a two-way choice gets whatever each field holds on its own.
            Return _Other_talraTec_More_ViewVisit_Yes
        End Get
        Set(value As String)
            ' Assigning Yes leaves the No caption untouched, so a language switch has to set both
            ' to stay consistent.
            _Other_talraTec_More_ViewVisit_Yes = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Nein
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Nein' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_No As String
        Get
            ' Returns only the No caption text. Which answer it labels is decided by the code
            ' reading this property, not here.
            Return _Other_talraTec_More_ViewVisit_No
        End Get
        Set(value As String)
            ' No trimming or case change is applied, so the stored text is shown exactly as given.
            _Other_talraTec_More_ViewVisit_No = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Unbekannter oder gelöschter Vertreter
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Unbekannter oder gelöschter Vertreter' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_UnknownAgent As String
        Get
            ' Returns a caption only. The getter does not look up or test any agent, so deciding
            ' when the agent counts as unknown or deleted is left to the reader of this value.
            Return _Other_talraTec_More_ViewVisit_UnknownAgent
        End Get
        Set(value As String)
            ' The unknown-agent text is kept apart from the customer, delivery and partner
            ' variants, so each can be worded on its own.
            _Other_talraTec_More_ViewVisit_UnknownAgent = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Unbekannter oder gelöschter Lieferant
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Unbekannter oder gelöschter Lieferant' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_UnknownDelivery As String
        Get
            ' Returns the caption used for an unknown or deleted delivery entry, independent of
            ' the agent and customer fields.
            Return _Other_talraTec_More_ViewVisit_UnknownDelivery
        End Get
        Set(value As String)
            ' Overwrites any earlier value. There is no history or per-language table at this
            ' level, since the type is a single String.
            _Other_talraTec_More_ViewVisit_UnknownDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Unbekannter oder gelöschter Kunde
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Unbekannter oder gelöschter Kunde' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_UnknownCustomer As String
        Get
            ' Returns the unknown-customer caption verbatim. Because the property is String, it
            ' carries one language at a time, unlike the Text-typed properties further down.
            Return _Other_talraTec_More_ViewVisit_UnknownCustomer
        End Get
        Set(value As String)
            ' Stores the unknown-customer caption. A later assignment fully replaces it.
            _Other_talraTec_More_ViewVisit_UnknownCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Unbekanntes Datum
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Unbekanntes Datum' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_UnknownDate As String
        Get
            ' Returns the text for an unknown date as stored. No date formatting happens here, so
            ' any date shown next to it is produced elsewhere.
            Return _Other_talraTec_More_ViewVisit_UnknownDate
        End Get
        Set(value As String)
            ' Accepts any string, including one that itself looks like a date. Nothing here parses
            ' or checks the value.
            _Other_talraTec_More_ViewVisit_UnknownDate = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Geplant:
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Geplant:' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_DatePlaned As String
        Get
            ' The documented German default ends with a colon. The getter adds no separator, so
            ' any colon must already be part of the stored value.
            Return _Other_talraTec_More_ViewVisit_DatePlaned
        End Get
        Set(value As String)
            ' Store the full caption including its trailing punctuation; a value set without the
            ' colon is returned without it.
            _Other_talraTec_More_ViewVisit_DatePlaned = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Anderer Partner
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Anderer Partner' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_OtherPartner As String
        Get
            ' The other-partner and unknown-partner captions use two distinct fields, so the two
            ' cases can be labelled differently.
            Return _Other_talraTec_More_ViewVisit_OtherPartner
        End Get
        Set(value As String)
            ' Replaces only the other-partner caption; the unknown-partner text below is
            ' unaffected.
            _Other_talraTec_More_ViewVisit_OtherPartner = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Unbekannter oder gelöschter Partner
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'Unbekannter oder gelöschter Partner' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_UnknownPartner As String
        Get
            ' Returns the caption for an unknown or deleted partner, independent of the agent,
            ' customer and delivery variants above.
            Return _Other_talraTec_More_ViewVisit_UnknownPartner
        End Get
        Set(value As String)
            ' Plain assignment with no validation; Nothing is kept and read back as Nothing.
            _Other_talraTec_More_ViewVisit_UnknownPartner = value
        End Set
    End Property

    ''' <summary>
    ''' [de] In Vertretung
    '''
    ''' de-DE: talraTec_More
    ''' </summary>
    <Category("talraTec_More"),
          Description("Hier geben Sie die Beschriftung für 'In Vertretung' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_talraTec_More_ViewVisit_PerProxy As String
        Get
            ' Returns the per-proxy caption as stored, with no concatenation of names or other
            ' data.
            Return _Other_talraTec_More_ViewVisit_PerProxy
        End Get
        Set(value As String)
            ' Last member of the String-typed group; every property after this one stores a Text
            ' object instead of a String.
            _Other_talraTec_More_ViewVisit_PerProxy = value
        End Set
    End Property

#End Region


    '----------------------------LANGUAGE-FORMS-----------------------------------------
#Region "Main_HelpForSaleMore"

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Anzahl
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Count.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Anzahl' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Count As Text
        Get
            ' Returns the Text object itself, not a resolved string. As the example in the summary
            ' shows, the language-specific caption comes from a later Txt call on the result, so
            ' one property serves every language.
            Return _lbl_Main_HelpForSaleMore_Count
        End Get
        Set(value As Text)
            ' Replaces the whole Text in the field. With DesignerSerializationVisibility.Content,
            ' the designer writes the members of the existing object through the getter instead of
            ' assigning a new instance, so designer-generated code usually never reaches this
            ' setter.
            _lbl_Main_HelpForSaleMore_Count = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Breite
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Width.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Breite' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Width As Text
        Get
            ' Width and Height labels read two independent fields. A screen that shows both
            ' dimensions must fetch each caption separately.
            Return _lbl_Main_HelpForSaleMore_Width
        End Get
        Set(value As Text)
            ' Swapping in a new Text here drops the old object from this property. Callers still
            ' holding the previous instance keep seeing its captions.
            _lbl_Main_HelpForSaleMore_Width = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Höhe
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Height.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Höhe' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Height As Text
        Get
            ' Returns the height label's Text; this property is separate from
            ' lbl_Main_HelpForSaleMore_Width.
            Return _lbl_Main_HelpForSaleMore_Height
        End Get
        Set(value As Text)
            ' No check is made on the assigned value, so a missing Text is stored as given and
            ' returned to the next reader.
            _lbl_Main_HelpForSaleMore_Height = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Abteilung
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Department.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Abteilung' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Department As Text
        Get
            ' Returns the department label's Text, on which callers resolve the caption with Txt
            ' for the wanted language.
            Return _lbl_Main_HelpForSaleMore_Department
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Department = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Sortiment
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Assortment.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Sortiment' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Assortment As Text
        Get
            ' Returns the assortment label's Text, independent of the matching txt_ property
            ' further down.
            Return _lbl_Main_HelpForSaleMore_Assortment
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Assortment = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Typ
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Type.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Typ' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Type As Text
        Get
            ' Returns the type label's Text from its own field.
            Return _lbl_Main_HelpForSaleMore_Type
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Type = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Info
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Info.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Info' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Info As Text
        Get
            ' Returns the info label's Text. No combination with other captions happens here.
            Return _lbl_Main_HelpForSaleMore_Info
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Info = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Fläche
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Area.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Fläche' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Area As Text
        Get
            ' Returns the area label's Text; this group has no txt_ counterpart with the same
            ' suffix.
            Return _lbl_Main_HelpForSaleMore_Area
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Area = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Bild
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>lbl_Main_HelpForSaleMore_Picture.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - MORE - Bild' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_HelpForSaleMore_Picture As Text
        Get
            ' Returns the picture label's Text from its own field.
            Return _lbl_Main_HelpForSaleMore_Picture
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSaleMore_Picture = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Anzahl
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Count.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Anzahl' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Count As Text
        Get
            ' The txt_ Count property has its own field, separate from
            ' lbl_Main_HelpForSaleMore_Count, even though both share one category and the same
            ' German summary. Setting the label's Text leaves this one unchanged.
            Return _txt_Main_HelpForSaleMore_Count
        End Get
        Set(value As Text)
            ' Assigning here affects only the text box caption. Keeping label and text box in step
            ' is left to the caller.
            _txt_Main_HelpForSaleMore_Count = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Breite
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Width.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Breite' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Width As Text
        Get
            ' Returns the width text box's Text, distinct from the width label's Text.
            Return _txt_Main_HelpForSaleMore_Width
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Width = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Höhe
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Height.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Höhe' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Height As Text
        Get
            ' Returns the height text box's Text from its own field.
            Return _txt_Main_HelpForSaleMore_Height
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Height = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Abteilung
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Department.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Abteilung' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Department As Text
        Get
            ' Returns the department text box's Text, separate from
            ' lbl_Main_HelpForSaleMore_Department.
            Return _txt_Main_HelpForSaleMore_Department
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Department = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Sortiment
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Assortment.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Sortiment' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Assortment As Text
        Get
            ' Returns the assortment text box's Text from its own field.
            Return _txt_Main_HelpForSaleMore_Assortment
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Assortment = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Typ
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Type.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Typ' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Type As Text
        Get
            ' Returns the type text box's Text, separate from the type label's Text.
            Return _txt_Main_HelpForSaleMore_Type
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Type = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Info
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Info.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Info' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Info As Text
        Get
            ' Returns the info text box's Text from its own field.
            Return _txt_Main_HelpForSaleMore_Info
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Info = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Hauptmenüpunkt - Verkaufshilfen - MORE - Bild
    '''
    ''' de-DE: Main_HelpForSaleMore
    ''' <example>
    ''' <c>txt_Main_HelpForSaleMore_Picture.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Main_HelpForSaleMore"),
          Description("Hier geben Sie die Beschriftung des Textfeldess für 'Haupt - Verkaufshilfen - MORE - Bild' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_HelpForSaleMore_Picture As Text
        Get
            ' Returns the picture text box's Text; last member of the Main_HelpForSaleMore
            ' category.
            Return _txt_Main_HelpForSaleMore_Picture
        End Get
        Set(value As Text)
            _txt_Main_HelpForSaleMore_Picture = value
        End Set
    End Property

#End Region

#Region "ReportSearch_CustomerAgentInfo"

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Überschrift
    '''
    ''' de-DE: ReportSearch_CustomerAgentInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAgentInfo_SearchFilter_Headline.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Vertreterinfo - Überschrift' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAgentInfo_SearchFilter_Headline As Text
        Get
            ' The labels in this group use the Category "ReportSearch_CustomerAgentInfo", while
            ' the txt_ and chk_ members below use "Report_CustomerAgentInfo". A PropertyGrid
            ' therefore lists this search filter's labels and input controls under two different
            ' headings.
            Return _lbl_Report_CustomerAgentInfo_SearchFilter_Headline
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAgentInfo_SearchFilter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Kunde seit
    '''
    ''' de-DE: ReportSearch_CustomerAgentInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAgentInfo_SearchFilter_CustomerSince.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Vertreterinfo - Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAgentInfo_SearchFilter_CustomerSince As Text
        Get
            ' Returns the customer-since label's Text; the from and to text boxes that follow each
            ' keep their own fields.
            Return _lbl_Report_CustomerAgentInfo_SearchFilter_CustomerSince
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAgentInfo_SearchFilter_CustomerSince = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Kundennummer des Vertreters
    '''
    ''' de-DE: ReportSearch_CustomerAgentInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAgentInfo_SearchFilter_CustomerNumber.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Vertreterinfo - Kundennummer des Vertreters' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAgentInfo_SearchFilter_CustomerNumber As Text
        Get
            ' Per its summary, this label refers to the agent's customer number. It still has its
            ' own field, separate from txt_Report_CustomerAgentInfo_SearchFilter_CustomerNumber.
            Return _lbl_Report_CustomerAgentInfo_SearchFilter_CustomerNumber
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAgentInfo_SearchFilter_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Kategorie
    '''
    ''' de-DE: ReportSearch_CustomerAgentInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAgentInfo_SearchFilter_Category.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Vertreterinfo - Kategorie' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAgentInfo_SearchFilter_Category As Text
        Get
            ' Returns the category label's Text, independent of the category text box's Text
            ' further down.
            Return _lbl_Report_CustomerAgentInfo_SearchFilter_Category
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAgentInfo_SearchFilter_Category = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - von Kunde seit
    '''
    ''' de-DE: Report_CustomerAgentInfo
    ''' <example>
    ''' <c>txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Vertreterinfo - von Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom As Text
        Get
            ' Start-of-range text box caption. It pairs with the CustomerSinceTo property below,
            ' but each stores its own Text, so setting one does not fill the other.
            Return _txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom
        End Get
        Set(value As Text)
            _txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - bis Kunde seit
    '''
    ''' de-DE: Report_CustomerAgentInfo
    ''' <example>
    ''' <c>txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceTo.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Vertreterinfo - bis Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceTo As Text
        Get
            ' End-of-range text box caption, read from a field separate from the From caption
            ' above.
            Return _txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceTo
        End Get
        Set(value As Text)
            _txt_Report_CustomerAgentInfo_SearchFilter_CustomerSinceTo = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Kundennummer
    '''
    ''' de-DE: Report_CustomerAgentInfo
    ''' <example>
    ''' <c>txt_Report_CustomerAgentInfo_SearchFilter_CustomerNumber.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Vertreterinfo - Kundennummer' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerAgentInfo_SearchFilter_CustomerNumber As Text
        Get
            ' Returns the customer number text box's Text from its own field.
            Return _txt_Report_CustomerAgentInfo_SearchFilter_CustomerNumber
        End Get
        Set(value As Text)
            _txt_Report_CustomerAgentInfo_SearchFilter_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Kategorie
    '''
    ''' de-DE: Report_CustomerAgentInfo
    ''' <example>
    ''' <c>txt_Report_CustomerAgentInfo_SearchFilter_Category.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Vertreterinfo - Kategorie' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerAgentInfo_SearchFilter_Category As Text
        Get
            ' Returns the category text box's Text, kept apart from the category label above.
            Return _txt_Report_CustomerAgentInfo_SearchFilter_Category
        End Get
        Set(value As Text)
            _txt_Report_CustomerAgentInfo_SearchFilter_Category = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Vertreterinfo - Abfrage Kunde seit
    '''
    ''' de-DE: Report_CustomerAgentInfo
    ''' <example>
    ''' <c>chk_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAgentInfo"),
          Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Kunden-Vertreterinfo - Abfrage Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom As Text
        Get
            ' The check box shares the CustomerSinceFrom suffix with the text box above but not
            ' its field. Renaming or reassigning one does not affect the other.
            Return _chk_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom
        End Get
        Set(value As Text)
            ' Last setter of the agent search filter; only the check box caption is replaced.
            _chk_Report_CustomerAgentInfo_SearchFilter_CustomerSinceFrom = value
        End Set
    End Property

#End Region

#Region "ReportSearch_CustomerAssociationInfo"

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Verbandinfo - Überschrift
    '''
    ''' de-DE: ReportSearch_CustomerAssociationInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAssociationInfo_SearchFilter_Headline.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAssociationInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Verbandinfo - Überschrift' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAssociationInfo_SearchFilter_Headline As Text
        Get
            ' Mirrors the agent search filter with a separate set of fields. The association
            ' headline can be worded independently of the agent headline.
            Return _lbl_Report_CustomerAssociationInfo_SearchFilter_Headline
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAssociationInfo_SearchFilter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Verbandinfo - Kunde seit
    '''
    ''' de-DE: ReportSearch_CustomerAssociationInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerSince.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAssociationInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Verbandinfo - Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerSince As Text
        Get
            ' Returns the association filter's customer-since label Text, separate from the agent
            ' filter's field of the same role.
            Return _lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerSince
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerSince = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Verbandinfo - Kundennummer des Verbands
    '''
    ''' de-DE: ReportSearch_CustomerAssociationInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerNumber.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAssociationInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Verbandinfo - Kundennummer des Verbands' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerNumber As Text
        Get
            ' Per its summary, this label refers to the association's customer number rather than
            ' the agent's. It reads its own field.
            Return _lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerNumber
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAssociationInfo_SearchFilter_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Verbandinfo - Kategorie
    '''
    ''' de-DE: ReportSearch_CustomerAssociationInfo
    ''' <example>
    ''' <c>lbl_Report_CustomerAssociationInfo_SearchFilter_Category.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("ReportSearch_CustomerAssociationInfo"),
          Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Kunden-Verbandinfo - Kategorie' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_CustomerAssociationInfo_SearchFilter_Category As Text
        Get
            ' Returns the association filter's category label Text; its Category attribute matches
            ' the other labels of this group.
            Return _lbl_Report_CustomerAssociationInfo_SearchFilter_Category
        End Get
        Set(value As Text)
            _lbl_Report_CustomerAssociationInfo_SearchFilter_Category = value
        End Set
    End Property

    ''' <summary>
    ''' [de] Report - Suchauswahl - Kunden-Verbandinfo - von Kunde seit
    '''
    ''' de-DE: Report_CustomerAssociationInfo
    ''' <example>
    ''' <c>txt_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceFrom.Txt(strLanguage)</c>
    ''' </example>
    ''' </summary>
    <Category("Report_CustomerAssociationInfo"),
          Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Kunden-Verbandinfo - von Kunde seit' ein."),
          DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceFrom As Text
        Get
            ' The text box caption here uses the Category "Report_CustomerAssociationInfo", unlike
            ' the labels above, so it shows under its own PropertyGrid heading.
            Return _txt_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceFrom
        End Get
        Set(value As Text)
            ' Final setter in the class. Like every accessor here, it only writes its field, so
            ' call order does not matter.
            _txt_Report_CustomerAssociationInfo_SearchFilter_CustomerSinceFrom = value
        End Set
    End Property

#End Region

#End Region

End Class
