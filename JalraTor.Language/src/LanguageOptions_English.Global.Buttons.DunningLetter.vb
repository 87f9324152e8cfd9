' Declares the English caption settings as auto-implemented overrides of LanguageOptions
' properties. Each one carries attributes that let a property grid or designer group it, describe
' it and serialize it. The captions come in order: dunning-status list items, then global button,
' label, text box, radio button and check box captions. No logic runs here, and each property only
' holds whatever Text or TextType object a caller or the designer serializer assigns. Every member
' is declared Overrides, so each name and type must stay in step with its declaration in
' LanguageOptions.
#Region "Imports"

Imports System.ComponentModel

#End Region

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Public Language Config Properties"

#Region "Language DunningLetter"

	''' <summary>
	''' Category puts the property under the DunningLetter heading when a PropertyGrid sorts by
	''' category. Description supplies the help text shown under the grid, and that German wording
	''' is what someone editing the grid reads. DesignerSerializationVisibility.Content makes the
	''' designer serializer write out the members of the assigned caption object rather than
	''' treating it as a plain value, so its inner settings persist.
	''' </summary>
	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Kontoauszug (Zahlungserinnerung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_StatementOfAccount As Text

	''' <summary>
	''' The first, second and third dunning levels are three separate properties. A new level
	''' therefore needs a new override here and a matching Overridable or MustOverride declaration
	''' of the same type in LanguageOptions, or the class will not compile.
	''' </summary>
	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 1. Mahnung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_DunningLetter1 As Text

	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 2. Mahnung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_DunningLetter2 As Text

	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - 3. Mahnung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_DunningLetter3 As Text

	''' <summary>
	''' As an auto-implemented property, it has a hidden backing field and no validation, so any
	''' assigned object, including Nothing, is stored unchanged.
	''' </summary>
	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Rechtsanwalt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_Advocat As Text

	''' <summary>
	''' The grid shows this item under the description 'Titel', while code refers to it as
	''' lsv_itm_DunningLetter_Section. When tracing where the caption is used, search for the
	''' property name rather than the displayed wording.
	''' </summary>
	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Titel' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_Section As Text

	''' <summary>
	''' This is the last dunning-status caption. The seven dunning-status captions share the
	''' DunningLetter category, so the grid lists them together apart from the Global captions
	''' below.
	''' </summary>
	<Category("DunningLetter")>
	<Description("Hier geben Sie die Beschriftung des List-View-Item für 'Mahnwesen-Status - Ausgebucht' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_itm_DunningLetter_BookedUp As Text

#End Region

#Region "Language Global"

#Region "Button-Text"

	''' <summary>
	''' Button captions are typed TextType, while the list, label, text box, radio button and check
	''' box captions use Text. An Overrides property cannot change its type, so switching one of
	''' these to Text breaks the match with the base declaration.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Neu' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_New As TextType

	''' <summary>
	''' The description names two meanings, 'Ändern' and 'Bearbeiten', for this single caption.
	''' btn_ChangeValue further down is a separate property with its own caption.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ändern/Bearbeiten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Edit As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Delete As TextType

	''' <summary>
	''' Both the close and the cancel meaning from the description share this one caption object.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schließen/Abbrechen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Cancel As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Speichern' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Save As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiederholen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Retry As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Starten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Start As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suchen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Search As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nächstes' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Next As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Vorheriges' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Previous As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Auswählen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Select As TextType

	''' <summary>
	''' Like btn_Edit and btn_Cancel, this caption is described with two alternatives, 'Ok' and
	''' 'Bestätigen', held in one property.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ok/Bestätigen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_OK As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ja' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Yes As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nein' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_No As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Hinzufügen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_AddValue As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ändern' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_ChangeValue As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Entfernen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_RemoveValue As TextType

	''' <summary>
	''' One caption covers the 'Und/Oder' description, so both operator words live in a single
	''' TextType value rather than two properties.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Und/Oder' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Operator As TextType

	''' <summary>
	''' btn_SetAuthority_All and btn_SetAuthority_None form a pair, described as all permissions and
	''' no permissions. A rename on one side should be mirrored on the other and in the base class.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Berechtigungen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_SetAuthority_All As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Keine Berechtigungen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_SetAuthority_None As TextType

	''' <summary>
	''' btn_TreeView_Expand and btn_TreeView_Collapse are the matching open-all and close-all node
	''' captions.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Knoten öffnen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_TreeView_Expand As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Knoten schließen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_TreeView_Collapse As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Neuen Ordner erstellen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_NewFolder As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Durchsuchen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Browse As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zurück' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Back As TextType

	''' <summary>
	''' btn_ErrorReport_Show and btn_ErrorReport_Send end the button captions. Both stay in the
	''' Global category, like every other button here.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fehlerbericht anzeigen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_ErrorReport_Show As TextType

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fehlerbericht senden' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_ErrorReport_Send As TextType

#End Region

#Region "Label-Text"

	''' <summary>
	''' The label captions switch to the Text type and, apart from lbl_NoColorSet, keep the Global
	''' category.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Icon mit der Größe 16x16' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Icon16x16 As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'entfernen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Remove As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Auswahl' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Selection As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Filter' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Filter As Text

	''' <summary>
	''' The Category here is MaterialGroup even though the property sits in the Global label region.
	''' A category-sorted grid therefore shows it under MaterialGroup, apart from its neighbours.
	''' </summary>
	<Category("MaterialGroup")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Farbgestaltung - Meldung für keine Farbe ausgewählt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_NoColorSet As Text

	''' <summary>
	''' lbl_SearchInput has a text box counterpart, txt_SearchInput, with the same 'Sucheingabe'
	''' description. Searching by that German word in the grid finds both.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Sucheingabe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_SearchInput As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Bitte warten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_PleaseWait As Text

	''' <summary>
	''' The description ties this label to the special-day group, but its Category is Global, so the
	''' grid does not group it by that feature. lbl_ForeColor below follows the same pattern.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Hintergrundfarbe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_BackColor As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Gruppe - Vordergrund- / Schriftfarbe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ForeColor As Text

#End Region

#Region "Text-Text"

	''' <summary>
	''' This is the only text box caption in the class. It is typed Text like the labels, not
	''' TextType like the buttons.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sucheingabe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_SearchInput As Text

#End Region

#Region "RadioButton-Text"

	''' <summary>
	''' The four price-unit captions are declared in descending order: the 1000 price, the 100
	''' price, the 10 price and the single-unit price. Each is its own Text property, so a fifth
	''' unit would need a new override and base declaration.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 1000er Preis' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property rad_PriceUnit_Thousand As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 100er Preis' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property rad_PriceUnit_Hundred As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 10er Preis' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property rad_PriceUnit_Tenner As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 1er Preis' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property rad_PriceUnit_Single As Text

#End Region

#Region "CheckBox-Text"

	''' <summary>
	''' The check box captions name address and company fields: matchcode, three company name lines,
	''' postcode, city and street. All share the Global category.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Matchcode As Text

	''' <summary>
	''' Company name lines one to three are separate properties with parallel descriptions. Keep
	''' their numbering aligned when adding or removing a line.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox fü r'Firmenbezeichnung 1' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Company1 As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Firmenbezeichnung 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Company2 As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Firmenbezeichnung 3' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Company3 As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'PLZ' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Postcode As Text

	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Ort' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_City As Text

	''' <summary>
	''' chk_Global_Street is the last caption in the class. It closes the check box region and, with
	''' it, the enclosing Global and public-property regions before End Class.
	''' </summary>
	<Category("Global")>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Straße' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property chk_Global_Street As Text

#End Region

#End Region

#End Region

End Class
