' Declares the cashpoint part of the LanguageOptions text catalogue, with one auto-implemented
' String property for each caption the cashpoint screens show: update-info buttons, the menu
' editor, main-window headings, task buttons, status messages and the customer display's sum
' lines. Each property has a German Description and the shared "Cashpoint" category from
' System.ComponentModel. Designer tools such as a PropertyGrid read these to show help text and to
' group the entries. No property holds logic or a default, so each value stays Nothing until
' assigned, and none depends on another, so they can be set in any order. All are Overridable, so
' a derived class can replace any single caption.
Imports System
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Cashpoint Lables"

    ''' <summary>
    ''' Update-info dialog captions begin here; an auto-property returns exactly the string last
    ''' assigned, with no trimming, fallback or validation applied.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'OK' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_UpdateInfo_OK As String

    ''' <summary>
    ''' Listed beside the OK and Cancel captions in a PropertyGrid because all three share the
    ''' "Cashpoint" category; in alphabetical mode the grid orders them by property name.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mehr Info' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_UpdateInfo_MoreInfo As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abbrechen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_UpdateInfo_Cancel As String

    ''' <summary>
    ''' Menu-editor captions begin here; the common Cashpoint_EditMenue_ prefix keeps them adjacent
    ''' when a grid sorts by name within the category.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_Headline As String

    ''' <summary>
    ''' Independent of Cashpoint_UpdateInfo_OK: overriding or assigning this one changes only the
    ''' menu editor's OK text.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_OK As String

    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_Cancel As String

    ''' <summary>
    ''' The attribute is metadata only; its text never flows into the property's value, which is
    ''' read and written on its own like every other caption here.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_CaptionButtonArea As String

    ''' <summary>
    ''' Only the property name tells this entry apart from its neighbours, so the name is what code
    ''' must use to reach it.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_CaptionMenueMore As String

    ''' <summary>
    ''' Re-parent, move-up and move-down captions are three separate strings, so a language can
    ''' shorten one long verb without touching the others.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Buttons 'Wechseln' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_ButtonChangeParent As String

    <Description("Hier geben Sie die Beschriftung des Buttons 'Aufwärts' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_ButtonMoveUp As String

    <Description("Hier geben Sie die Beschriftung des Buttons 'Abwärts' für 'Menü anpassen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_EditMenue_ButtonMoveDown As String

    ''' <summary>
    ''' Main-window captions begin here, starting with the headings of the position list, the
    ''' material groups and the articles.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Positionen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_CaptionPositions As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Warengruppen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_CaptionMaterialGroups As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Artikel' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_CaptionArticle As String

    ''' <summary>
    ''' Only the heading text lives here; any count displayed next to it is not stored in this
    ''' property.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verfügbare Warengruppen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_MaterialGroupCount As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verfügbare Artikel' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_ArticleCount As String

    ''' <summary>
    ''' Heading for choosing article favourites, kept apart from the plain article heading so both
    ''' can be worded differently.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Artikel-Favoriten wählen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_ArticleSelect As String


    ''' <summary>
    ''' Task captions naming the user, customer and agent; each is a plain String with no length
    ''' limit enforced by this class.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Benutzer' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskUser As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kunde' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCustomer As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskAgent As String


    ''' <summary>
    ''' Cash-balance caption, followed by the two cash-movement tasks for putting money in and
    ''' taking it out.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassenbestand' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCurrentAccountValue As String


    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Einlegen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskAccountMoveingIn As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Entnehmen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskAccountMoveingOut As String


    ''' <summary>
    ''' Article-search task caption, separate from the article heading above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Artikelsuche' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskArticleSearch As String


    ''' <summary>
    ''' Discard, cash and credit task captions; each is overridable on its own, so a subclass can
    ''' rename one action without redefining the rest.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verwerfen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskDispose As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassieren' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCash As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschreiben' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCredit As String

    ''' <summary>
    ''' Coupon tasks get one caption each, so activating, selling, direct selling, deactivating and
    ''' redeeming can all be worded differently.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein aktivieren' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCouponActivate As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein verkaufen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCouponSell As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein direkt verkaufen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskDirectCouponSell As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein deaktivieren' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCouponDeactivate As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein einlösen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskCouponEncash As String


    ''' <summary>
    ''' Captions for the list of recent partial payments and for a single one; they are two
    ''' properties, so singular and plural can differ.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Letzten Abschläge' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_LastTaskAccount As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Abschlag' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskAccount As String


    ''' <summary>
    ''' Captions for tool tasks such as manual barcode entry and the layout and view toggles.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Barcode eintippen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskManualBarcodeInput As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Horiz. / Vert. umschalten' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskSwitchHorVert As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Artikel./Wg. umschalten' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskSwitchArtMg As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Farbsch. wählen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskSelectTheme As String

    ''' <summary>
    ''' Captions for reloading constants, ending the program and showing program information.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Konstanten neu laden' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskReloadConstants As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Programm beenden' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskEndPrg As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Programmversion' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskPrgInfo As String

    ''' <summary>
    ''' Desktop shortcut caption, grouped in the same category as the task captions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Desk. Verknüpfung erstellen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_ShortCut As String


    ''' <summary>
    ''' Caption for the "more" task entry, separate from the menu editor's own captions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mehr' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskMenu As String


    ''' <summary>
    ''' Cash-drawer task caption; like the others, it stays Nothing until some code assigns it.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kassenschublade öffnen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_TaskOpenCashDrawer As String


    ''' <summary>
    ''' Message captions begin here; this one and Cashpoint_MainWindows_PositionCountNone are
    ''' distinct properties, so assigning one leaves the other unchanged and both need a value.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Positionen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_SaveNoPositions As String

    ''' <summary>
    ''' Change, remaining coupon value and used-up coupon captions are separate, so each outcome of
    ''' a payment has its own wording.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wechselgeld' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_Change As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Restwert Gutschein' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_NewValueForBonus As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Gutschein aufgebraucht' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_BonusUsedComplete As String

    ''' <summary>
    ''' Discard-receipt caption, distinct from the discard task caption so a prompt and a button can
    ''' use different text.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg verwerfen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_DisposeDocument As String

    ''' <summary>
    ''' Unknown barcode and missing barcode are two captions, letting the two failure cases be told
    ''' apart on screen.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Unbekannter Barcode' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_NoArticleBarcode As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kein Barcode' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_NoBarcode As String

    ''' <summary>
    ''' Version label and close-program caption, separate from the program information and
    ''' end-program task captions above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Version' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_Version As String


    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Programm schließen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_ClosePrg As String


    ''' <summary>
    ''' Customer-display captions begin here: subtotal, total and change each get their own string
    ''' for the display's state.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Displays für 'Zwischensumme' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_DisplaySumBetween As String


    <Description("Hier geben Sie die Beschriftung des Displays für 'Summe' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_DisplaySumFinal As String


    ''' <summary>
    ''' Change caption for the display, kept apart from Cashpoint_MainWindows_Change so the display
    ''' and the main window can word it differently.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Displays für 'Rückgeld' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_DisplayChange As String

    ''' <summary>
    ''' Three captions cover zero, one and several positions, so each language can use its own
    ''' grammar for each count, for example for 0, 1 and 5 positions.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Keine Positionen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_PositionCountNone As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Eine Position' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_PositionCountOne As String

    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Mehrere Positionen' an."), Category("Cashpoint")>
    Public Overridable Property Cashpoint_MainWindows_PositionCountMore As String

#End Region

End Class
