' Defines the shop-workflow captions of LanguageOptions as overridable properties of type Text,
' each holding one label or text-field caption for the shop settings. Every property has the same
' three System.ComponentModel attributes. A property grid therefore groups them under the
' "Workflow_Program_Shop" category and shows the German description as help text, and the designer
' serializes the members of each Text object rather than swapping the reference. The lbl_
' properties are plain auto-properties that accept any value, Nothing included. The txt_
' properties wrap a backing field and drop any assignment of Nothing, so a stored caption survives
' a later null write. No property here reads another, so they can be set in any order.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports JalraTor.Erp
Imports JalraTor.Communication
Imports JalraTor.Data
Imports JalraTor.ArticleData
Imports JalraTor.Language.LanguageData

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "iLanguge_KanBan"

#Region "Field"

    ''' <summary>
    ''' Auto-property with no setter guard: assigning Nothing stores Nothing and the next read
    ''' returns Nothing. This is unlike the txt_ properties further down, which ignore such writes.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Zusatzfilter - Filter aktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_AdditionalFilter As Text

    ''' <summary>
    ''' The filter-name caption and the filter-description caption below are separate Text instances
    ''' from the filter-enable caption above, so editing one leaves the other two unchanged.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Zusatzfilter - Filter-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_AdditionalFilterName As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Zusatzfilter - Filter-Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_AdditionalFilterDescription As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Keywords' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Keywords As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Beschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Description As Text

    ''' <summary>
    ''' This holds only the caption for the minimum order value. No amount or currency is stored or
    ''' checked in this property.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Mindest-Bestellwert' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_MinSum As Text


    ''' <summary>
    ''' Caption for the stock display mode. The three FromLot captions and the three Info captions
    ''' that follow label the quantity thresholds and explanatory texts for the red, yellow and
    ''' green states of that mode.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Art der Bestand-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShow As Text

    ''' <summary>
    ''' Only the caption text for the red threshold is held here, not the quantity itself. Nothing
    ''' in this file relates the red, yellow and green thresholds to each other.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Rote Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficRedFromLot As Text

    ''' <summary>
    ''' Same pattern as the red threshold caption above. The yellow caption is its own property, so
    ''' a derived class can override it without touching the other colours.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Gelbe Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficYellowFromLot As Text

    ''' <summary>
    ''' The green threshold caption is the last of the three FromLot captions. Like the others, it
    ''' accepts Nothing because it is an auto-property.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Grüne Ampel anzeigen ab Menge...' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficGreenFromLot As Text

    ''' <summary>
    ''' The Info captions are kept apart from the FromLot captions, so relabelling a threshold input
    ''' does not change the matching info text shown for that colour.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Rote Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficRedInfo As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Gelbe Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficYellowInfo As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Grüne Ampel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_StockShowTrafficGreenInfo As Text

    ''' <summary>
    ''' The short caption for resetting the configured filter. FilterDeleteTxt below holds the
    ''' longer accompanying text as a separate object.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Eingestellten Filter zurücksetzen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_FilterDelete As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Eingestellten Filter zurücksetzen - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_FilterDeleteTxt As Text

    ''' <summary>
    ''' Caption for how article variants are displayed. The display choice itself is not stored or
    ''' evaluated in this property.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Anzeige-Art für Artikelvarianten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_ArticleVariantShow As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Anzeige des Artikel-Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_ShowArticlePrice As Text

    ''' <summary>
    ''' The three Favourite captions label the favourite display option, the wording used for
    ''' favourites and the option that shows the favourite count.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel Favorit-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Favourite_Show As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel Favorit-Anzeige - Text für Favoriten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Favourite_Text As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel Favorit-Anzeige - Anzeige Favorit-Anzahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Favourite_Count As Text

    ''' <summary>
    ''' Caption for the promotional text field. Like every lbl_ property, it is declared Overridable
    ''' so a derived class can supply its own getter and setter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Werbetext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_PromotionalText As Text

    ''' <summary>
    ''' The article NEU captions follow. Per their descriptions, the period caption labels a value
    ''' in days and the picture-size caption labels a value in pixels.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel NEU-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_ArticleNewShow As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel NEU-Anzeige - Dauer in Tagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_ArticleNewShowPeriod As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Artikel NEU-Anzeige - Bildgröße (Pixel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_ArticleNewShowPicSize As Text

    ''' <summary>
    ''' Caption for the document type used to record customer activity. Only the label text lives
    ''' here.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Kundenaktivität als (Beleg-Art)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_DocumentType As Text

    ''' <summary>
    ''' The four Inactive captions label a deactivation window: a headline, a from-date, a till-date
    ''' and an info text. No check here relates the from-date and till-date captions.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Inaktiv - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Inactive_Headline As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Inaktiv geschaltet von (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Inactive_From As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Inaktiv geschaltet bis (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Inactive_Till As Text

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Inaktiv geschaltet - Informationstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Shop_Inactive_Info As Text


    ''' <summary>
    ''' From here on the properties are written out with a backing field and a null guard instead of
    ''' being auto-properties.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Maximale Größe der angezeigten Article-Icon' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_MaxSizeArticleIcon As Text
        Get
            ' Returns the backing field unchanged. If no non-Nothing value was ever assigned
            ' through this property, the result is whatever the field started with.
            Return Me._txt_Workflow_Program_Shop_MaxSizeArticleIcon
        End Get

        Set(value As Text)
            ' Assigning Nothing leaves the property before the store, so the earlier caption
            ' stays. For example, set caption A, then assign Nothing, and the getter still returns
            ' A. Because Content serialization works on the object the getter returns, keeping
            ' that object in place avoids losing it through a null write.
            If value Is Nothing Then Exit Property

            ' The Is Nothing test above compiles only for a reference type. So this stores a
            ' reference to the caller's Text object, not a copy, and later changes to that object
            ' show through this property.
            _txt_Workflow_Program_Shop_MaxSizeArticleIcon = value

        End Set
    End Property

    ''' <summary>
    ''' Same guard-then-store pattern as the icon-size caption. A null write is ignored and any
    ''' other value replaces the stored reference.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Dummy-Artikelbild' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_DummyArticleImage As Text
        Get
            Return Me._txt_Workflow_Program_Shop_DummyArticleImage
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_DummyArticleImage = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's display name. A derived class overriding this property takes over
    ''' both the getter and the null-ignoring setter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Anzeige-Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Name As Text
        Get
            Return Me._txt_Workflow_Program_Shop_Name
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_Name = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the display schema. The pattern is the same: Nothing is ignored and a non-null
    ''' Text replaces the current one.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Anzeige-Schema' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Schema As Text
        Get
            Return Me._txt_Workflow_Program_Shop_Schema
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_Schema = value

        End Set
    End Property

    ''' <summary>
    ''' The imprint, terms, withdrawal-right and privacy captions that follow each have their own
    ''' backing field. Setting one never affects the others.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Impressum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_Imprint As Text
        Get
            Return Me._txt_Workflow_Program_Shop_Imprint
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_Imprint = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the general terms and conditions. Nothing is ignored, so deserializing a missing
    ''' value cannot blank an existing caption through this setter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Allgemeine Geschäftsbedingung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_StandardBusinessConditions As Text
        Get
            Return Me._txt_Workflow_Program_Shop_StandardBusinessConditions
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_StandardBusinessConditions = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the right of withdrawal, with the same null-ignoring setter as the properties
    ''' above.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Widerrufsrecht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_RightOfWithdrawal As Text
        Get
            Return Me._txt_Workflow_Program_Shop_RightOfWithdrawal
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_RightOfWithdrawal = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the privacy information. The getter returns the stored reference without any
    ''' fallback.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Datenschutz-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_PrivacyInfo As Text
        Get
            Return Me._txt_Workflow_Program_Shop_PrivacyInfo
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_PrivacyInfo = value

        End Set
    End Property

    ''' <summary>
    ''' The support, contact and dispatch captions use the same pattern. Each keeps its last
    ''' non-null Text.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Support-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_SupportInfo As Text
        Get
            Return Me._txt_Workflow_Program_Shop_SupportInfo
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_SupportInfo = value

        End Set
    End Property

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Kontakt-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_ContactInfo As Text
        Get
            Return Me._txt_Workflow_Program_Shop_ContactInfo
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_ContactInfo = value

        End Set
    End Property

    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Versand-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_DispatchInfo As Text
        Get
            Return Me._txt_Workflow_Program_Shop_DispatchInfo
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_DispatchInfo = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for an additional menu entry. Only the caption is stored here, not the entry's
    ''' target or position.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Weiterer Menü-Eintrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_OtherMenuEntry As Text
        Get
            Return Me._txt_Workflow_Program_Shop_OtherMenuEntry
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_OtherMenuEntry = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the incoming-order text. The description mentions automatic sending, but this
    ''' property only holds the caption object.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Text für Bestelleingang (automatischer Versand)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_TextIncomingOrders As Text
        Get
            Return Me._txt_Workflow_Program_Shop_TextIncomingOrders
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_TextIncomingOrders = value

        End Set
    End Property

    ''' <summary>
    ''' Same guarded setter. The getter returns exactly the object last stored through this setter.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Text im Shop - Passwort vergessen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_TextCreditCardEntry As Text
        Get
            Return Me._txt_Workflow_Program_Shop_TextCreditCardEntry
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_TextCreditCardEntry = value

        End Set
    End Property

    ''' <summary>
    ''' Same guarded setter as the property above. Each of the two keeps its own separate backing
    ''' field.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Text für Kreditkarteneingabe (automatischer Versand nach Eingabe der Kreditkarten Daten)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_TextPasswordForgottenEntry As Text
        Get
            Return Me._txt_Workflow_Program_Shop_TextPasswordForgottenEntry
        End Get

        Set(value As Text)
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_TextPasswordForgottenEntry = value

        End Set
    End Property

    ''' <summary>
    ''' Caption for the case where no article is found. It is the last txt_ property in this file
    ''' and follows the same null-ignoring pattern.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Text für Kein Artikel gefunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_Shop_TextNoArticleFoundEntry As Text
        Get
            Return Me._txt_Workflow_Program_Shop_TextNoArticleFoundEntry
        End Get

        Set(value As Text)
            ' As in every txt_ property here, a Nothing assignment is a silent no-op rather than
            ' an error. Callers get no signal that their write was dropped.
            If value Is Nothing Then Exit Property

            _txt_Workflow_Program_Shop_TextNoArticleFoundEntry = value

        End Set
    End Property
#End Region

#End Region

End Class
