Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties und Startwerte"

#Region "ShopEditor"

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Zahlungsarten an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Zahlungsarten an.")>
    Public Overridable Property Description_ShopEditorElements_PayTayps As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Facebook LikeButton Standard an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Facebook LikeButton Standard an.")>
    Public Overridable Property Description_ShopEditorElements_Facebook_LikeButton_Default As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Warengruppen-Link an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Warengruppen-Link an.")>
    Public Overridable Property Description_ShopEditorElements_MaterialGroupLink As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Hersteller-Link an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Hersteller-Link an.")>
    Public Overridable Property Description_ShopEditorElements_ProducerLink As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Slide-Show an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Slide-Show an.")>
    Public Overridable Property Description_ShopEditorElements_SlideShow As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Elementtyps: Zufallsartikel an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Elementtyps: Zufallsartikel an.")>
    Public Overridable Property Description_ShopEditorElements_RandomArticle As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung einer neu angelegten Startseite an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung einer neu angelegten Startseite an.")>
    Public Overridable Property Description_ShopEditor_NewTemplate As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung eines unbenannten Elements.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung eines unbenannten Elements.")>
    Public Overridable Property Description_ShopEditor_UnnamedElement As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: Startseite an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: Startseite an.")>
    Public Overridable Property Description_ShopEditorPages_Start As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: Artikel-Listung an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: Artikel-Listung an.")>
    Public Overridable Property Description_ShopEditorPages_List As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: Artikel-Details an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: Artikel-Details an.")>
    Public Overridable Property Description_ShopEditorPages_Details As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: Warenkorb an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: Warenkorb an.")>
    Public Overridable Property Description_ShopEditorPages_ShoppingCart As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: AGBs an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: AGBs an.")>
    Public Overridable Property Description_ShopEditorPages_Terms As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Seitennamen: Impressum an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Seitennamen: Impressum an.")>
    Public Overridable Property Description_ShopEditorPages_Imprint As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Element einfügen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Element einfügen an.")>
    Public Overridable Property ContextMenue_ShopEditor_AddElement As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Text einfügen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Text einfügen an.")>
    Public Overridable Property ContextMenue_ShopEditor_AddText As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Bild einfügen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Bild einfügen an.")>
    Public Overridable Property ContextMenue_ShopEditor_AddImage As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Angebot einfügen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Angebot einfügen an.")>
    Public Overridable Property ContextMenue_ShopEditor_AddOfferDefault As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Angebot mit Umrandung einfügen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Angebot mit Umrandung einfügen an.")>
    Public Overridable Property ContextMenue_ShopEditor_AddOfferWithBorder As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Bearbeiten an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Bearbeiten an.")>
    Public Overridable Property ContextMenue_ShopEditorElement_Edit As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Kopieren an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Kopieren an.")>
    Public Overridable Property ContextMenu_ShopEditorElement_Copy As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Löschen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Löschen an.")>
    Public Overridable Property ContextMenue_ShopEditorElement_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: In den Vordergrund an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: In den Vordergrund an.")>
    Public Overridable Property ContextMenu_ShopEditorElement_FrontPlace As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung des Kontextmenüs: Löschen an.
    ''' </summary>
    <Category("ShopEditor")>
    <Description("Hier geben Sie die Bezeichnung des Kontextmenüs: Löschen an.")>
    Public Overridable Property ContextMenu_ShopEditorElement_BackPlace As String

#End Region

#Region "SqlAssistant"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Eingabe der Suchauswahl' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Eingabe der Suchauswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_SelectionText As Text
        Get
            ' The setter refuses Nothing, so this returns the last instance assigned. It is
            ' Nothing only if the field never received one. With Content visibility, the
            ' designer serializer reads and writes the members of this returned instance.
            Return _txt_SqlAssistant_SelectionText
        End Get
        Set(value As Text)
            ' Assigning Nothing is silently ignored and the current instance stays. This keeps
            ' the object the designer fills when loading intact, because Content visibility
            ' writes this object's members rather than its reference.
            If value IsNot Nothing Then _txt_SqlAssistant_SelectionText = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl Einzelkriterium' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl Einzelkriterium' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_SingleValue As Text
        Get
            ' The setter rejects Nothing, so this is Nothing only if no instance was ever
            ' assigned.
            Return _txt_SqlAssistant_SingleValue
        End Get
        Set(value As Text)
            ' As with the selection text, a Nothing assignment keeps the existing instance.
            ' After a first real assignment, this property never goes back to Nothing.
            If value IsNot Nothing Then _txt_SqlAssistant_SingleValue = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl im Bereich von' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl im Bereich von' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_RangeValueFrom As Text
        Get
            ' This returns the last non-Nothing instance assigned. The designer serializer
            ' fills this same object when loading.
            Return _txt_SqlAssistant_RangeValueFrom
        End Get
        Set(value As Text)
            ' A Nothing assignment is dropped, so the "from" label of the range keeps its
            ' previous instance.
            If value IsNot Nothing Then _txt_SqlAssistant_RangeValueFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl im Bereich bis' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl im Bereich bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_RangeValueTo As Text
        Get
            ' This returns the last non-Nothing instance assigned. The designer serializer
            ' fills this same object when loading.
            Return _txt_SqlAssistant_RangeValueTo
        End Get
        Set(value As Text)
            ' A Nothing assignment is dropped, so the "to" label of the range keeps its
            ' previous instance. Both range labels follow the same rule.
            If value IsNot Nothing Then _txt_SqlAssistant_RangeValueTo = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl zwischen' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Suchauswahl zwischen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_BetweenValueFrom As Text
        Get
            ' This returns the last non-Nothing instance assigned. The designer serializer
            ' fills this same object when loading.
            Return _txt_SqlAssistant_BetweenValueFrom
        End Get
        Set(value As Text)
            ' A Nothing assignment is dropped, so the start label of the "between" selection
            ' keeps its previous instance.
            If value IsNot Nothing Then _txt_SqlAssistant_BetweenValueFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Ende der Suchauswahl zwischen' ein.
    ''' </summary>
    <Category("SqlAssistant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'SQL-Assistent - Ende der Suchauswahl zwischen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SqlAssistant_BetweenValueTo As Text
        Get
            ' This returns the last non-Nothing instance assigned. The designer serializer
            ' fills this same object when loading.
            Return _txt_SqlAssistant_BetweenValueTo
        End Get
        Set(value As Text)
            ' A Nothing assignment is dropped, so the end label of the "between" selection
            ' keeps its previous instance. All six SqlAssistant texts share this rule.
            If value IsNot Nothing Then _txt_SqlAssistant_BetweenValueTo = value
        End Set
    End Property


#End Region

#Region "StandardBusinessConditions"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Allgemeine Geschäftsbedingung' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Allgemeine Geschäftsbedingung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_StandardBusinessConditions As TextType
        Get
            ' This returns whatever was last assigned, with no fallback when the value is
            ' empty.
            Return _btn_StandardBusinessConditions
        End Get
        Set(value As TextType)
            ' There is no Nothing check here, unlike the SqlAssistant texts. Any assigned
            ' value replaces the current one as it is, so a caller that may hold Nothing has
            ' to test it before assigning.
            _btn_StandardBusinessConditions = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Headline As Text
        Get
            ' This can return Nothing, since the setter stores Nothing without a check. Test
            ' the result before reaching into its members.
            Return _lbl_StandardBusinessConditions_Headline
        End Get
        Set(value As Text)
            ' Nothing is stored as given, unlike the guarded SqlAssistant setters. Afterwards
            ' the getter returns Nothing, and reading a member of the result fails.
            _lbl_StandardBusinessConditions_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Headline_Register As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lbl_StandardBusinessConditions_Headline_Register
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance. With Content visibility,
            ' a Nothing value leaves no members to write out.
            _lbl_StandardBusinessConditions_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Headline_Search As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lbl_StandardBusinessConditions_Headline_Search
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _lbl_StandardBusinessConditions_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Headline_Selection As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lbl_StandardBusinessConditions_Headline_Selection
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _lbl_StandardBusinessConditions_Headline_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Matchcode As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lbl_StandardBusinessConditions_Matchcode
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _lbl_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_StandardBusinessConditions_Text As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lbl_StandardBusinessConditions_Text
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _lbl_StandardBusinessConditions_Text = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_StandardBusinessConditions_Matchcode As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _txt_StandardBusinessConditions_Matchcode
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _txt_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_StandardBusinessConditions_Text As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _txt_StandardBusinessConditions_Text
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance.
            _txt_StandardBusinessConditions_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Allgemeine Geschäftsbedingung - Auflistung' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Allgemeine Geschäftsbedingung - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_StandardBusinessConditions As Text
        Get
            ' This can return Nothing, because the setter below stores Nothing unchecked.
            Return _lsv_StandardBusinessConditions
        End Get
        Set(value As Text)
            ' Nothing is accepted and replaces the current instance of the list view text.
            _lsv_StandardBusinessConditions = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Allgemeine Geschäftsbedingung - Matchcode' ein.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Allgemeine Geschäftsbedingung - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_StandardBusinessConditions_Matchcode As String
        Get
            ' This returns the stored column caption, which is Nothing if Nothing was
            ' assigned.
            Return _lsv_clm_StandardBusinessConditions_Matchcode
        End Get
        Set(value As String)
            ' The caption is stored unchanged. Neither Nothing nor an empty string is
            ' rejected.
            _lsv_clm_StandardBusinessConditions_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Löschen' ein." & vbNewLine &
         "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_StandardBusinessConditions_Delete As String
        Get
            ' This returns the stored text with its placeholder tokens still in it.
            Return _msg_StandardBusinessConditions_Delete
        End Get
        Set(value As String)
            ' The message is stored exactly as given. #return# is not replaced here and stays
            ' in the text as the literal token.
            _msg_StandardBusinessConditions_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Gelöscht' ein." & vbNewLine &
         "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_StandardBusinessConditions_Killed As String
        Get
            ' This returns the raw text with #return#, #Zeit# and #Benutzer# still unreplaced.
            Return _msg_StandardBusinessConditions_Killed
        End Get
        Set(value As String)
            ' The message is stored unchanged. #return#, #Zeit# and #Benutzer# stay as literal
            ' tokens in the field, so their spelling in a translated text must match the
            ' tokens listed above.
            _msg_StandardBusinessConditions_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("StandardBusinessConditions")>
    <Description("Hier geben Sie die Nachricht für 'Allgemeine Geschäftsbedingung - Bereits Vorhanden' ein." & vbNewLine &
         "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_StandardBusinessConditions_DoubleRecord As String
        Get
            ' This returns the raw text with #return# still unreplaced. It may be Nothing if
            ' Nothing was assigned.
            Return _msg_StandardBusinessConditions_DoubleRecord
        End Get
        Set(value As String)
            ' The message is stored unchanged, with #return# kept as a literal token. Nothing
            ' is accepted and returned later by the getter.
            _msg_StandardBusinessConditions_DoubleRecord = value
        End Set
    End Property


#End Region

#Region "Dashboard"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Überschrift' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Überschrift' ein.")>
    Public Overridable Property Dashboard_Headline As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Wird geladen' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Beschriftung auf der Startseite 'Dashboard - Wird geladen' ein.")>
    Public Overridable Property Dashboard_Loading As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Heute' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Heute' ein.")>
    Public Overridable Property Dashboard_TimeSpan_Today As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Morgen' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Morgen' ein.")>
    Public Overridable Property Dashboard_TimeSpan_Tomorow As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Yesterday' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Yesterday' ein.")>
    Public Overridable Property Dashboard_TimeSpan_Yesterday As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - In x Tagen' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - In x Tagen' ein.")>
    Public Overridable Property Dashboard_TimeSpan_InXDays As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Seit x Tagen' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Seit x Tagen' ein.")>
    Public Overridable Property Dashboard_TimeSpan_XDaysAgo As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fällig' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Fällig' ein.")>
    Public Overridable Property Dashboard_TimeSpan_Due As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geplant' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geplant' ein.")>
    Public Overridable Property Dashboard_TimeSpan_Planed As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Noch nicht begonnen' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Noch nicht begonnen' ein.")>
    Public Overridable Property Dashboard_TimeSpan_StillNotStarted As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Heutige - Überschrift' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Heutige - Überschrift' ein.")>
    Public Overridable Property Dashboard_Birthday_Today_Headline As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - In x Tagen - Überschrift' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - In x Tagen - Überschrift' ein.")>
    Public Overridable Property Dashboard_Birthday_InXDays_Headline As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Keine vorhanden' ein.
    ''' </summary>
    <Category("Dashboard")>
    <Description("Hier geben Sie die Bezeichnung auf der Startseite für 'Dashboard - Geburtstage - Keine vorhanden' ein.")>
    Public Overridable Property Dashboard_Birthday_NoEntry As String


#End Region

#End Region


End Class
