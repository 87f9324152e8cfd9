' Holds the editable captions, tooltips and message texts for several screens: the position-entry
' area of the main document, its add-on buttons, the lock-info and popup headlines, the customer
' lock messages and the SQL selection assistant. Every member is an Overridable String property
' whose getter returns, and whose setter overwrites, a field named like the property plus the
' _Private suffix, so the instance fields are the only state and a read always sees the last
' write. CategoryAttribute and DescriptionAttribute from System.ComponentModel let a PropertyGrid
' group these properties and show the German help text for the selected one. No call order is
' needed, and each property is independent of every other.
Imports System
Imports System.ComponentModel

Partial Public Class LanguageOptions

    Implements iLanguage_KanBan

#Region "Main Document"

#Region "Head - Foot"

    ''' <summary>
    ''' First of the Head - Foot entries. A PropertyGrid groups by the CategoryAttribute value "Main
    ''' Document", not by the #Region name, which the compiler ignores and which affects only editor
    ''' folding.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'E.K.-Preis' an.")>
    Public Overridable Property LabelMainDocumentPositionBasePrice_3ToolTipNormal() As String
        Get
            ' The getter has no fallback or default: whatever string was last stored is returned
            ' as is, including Nothing or an empty string.
            Return LabelMainDocumentPositionBasePrice_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The setter does no trimming, length check or change notification, so anything that
            ' already shows the old tooltip keeps it until it reads the property again.
            LabelMainDocumentPositionBasePrice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The caption here and the tooltip in the next property use separate backing fields. Setting
    ''' one never updates the other, so a translation has to assign both.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Lager' an.")>
    Public Overridable Property LabelMainDocumentPositionStock_1Normal() As String
        Get
            ' A pure pass-through read, so calling it repeatedly costs nothing and has no side
            ' effects.
            Return LabelMainDocumentPositionStock_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionStock_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property is Overridable, a derived language class can supply its own Get and
    ''' Set. Callers that hold a LanguageOptions reference then reach the derived version, and this
    ''' field is touched only if that override calls MyBase.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lager' an.")>
    Public Overridable Property LabelMainDocumentPositionStock_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionStock_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The last assignment wins. Two writers setting different texts leave only the later
            ' one, with no record of the earlier value.
            LabelMainDocumentPositionStock_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The delivery-date and calendar-week captions are two independent caption/tooltip pairs.
    ''' Nothing here keeps their wording consistent; matching texts have to be entered by hand.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Positionseingabe - abweichendes Lieferdatum' an.")>
    Public Overridable Property LabelMainDocumentPositionExpectedDeliveryDate_1Normal() As String
        Get
            Return LabelMainDocumentPositionExpectedDeliveryDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionExpectedDeliveryDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the delivery-date caption above, stored in its own field and shown under
    ''' the same "Main Document" category.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Positionseingabe - abweichendes Lieferdatum' an.")>
    Public Overridable Property LabelMainDocumentPositionExpectedDeliveryDate_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionExpectedDeliveryDate_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionExpectedDeliveryDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' In a categorized, alphabetical grid view, names decide the order within a category. For
    ''' example, ...ExpectedDeliveryCalendarWeek_1Normal sorts before
    ''' ...ExpectedDeliveryDate_1Normal because 'C' comes before 'D', whatever the order in this
    ''' source.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Positionseingabe - abweichende Liefer-KW.' an.")>
    Public Overridable Property LabelMainDocumentPositionExpectedDeliveryCalendarWeek_1Normal() As String
        Get
            Return LabelMainDocumentPositionExpectedDeliveryCalendarWeek_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionExpectedDeliveryCalendarWeek_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Within one name stem, the _1 caption sorts ahead of the _3 tooltip because only the digit
    ''' differs. In a grid, each caption therefore sits directly above its tooltip.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Positionseingabe - abweichende Liefer-KW.' an.")>
    Public Overridable Property LabelMainDocumentPositionExpectedDeliveryCalendarWeek_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionExpectedDeliveryCalendarWeek_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionExpectedDeliveryCalendarWeek_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the position-information label. It is separate from the PositionCharacterInfo
    ''' group that follows, even though both names start with LabelMainDocumentPositionPosition.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Positions-Information' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionInfo_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionInfo_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text is held apart from the caption, so it can be longer or more explanatory
    ''' without affecting the label width that the caption drives.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Positions-Information' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionInfo_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionInfo_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' From here through FormFeed, the PositionCharacterInfo properties cover five entry kinds:
    ''' Position, ContingencyItem, Comment, SubTotal and FormFeed. Each has a caption and a tooltip,
    ''' ten properties in all.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Eingabe-Position' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoPosition_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoPosition_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoPosition_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same get/set pattern as every other member here, so renaming the property
    ''' also means renaming its _Private field, or the accessors stop compiling.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Eingabe-Position' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoPosition_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoPosition_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoPosition_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the contingency-item entry kind. Its description text is what a PropertyGrid
    ''' shows in the help pane when this row is selected.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Eingabe-Eventualposition' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoContingencyItem_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoContingencyItem_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoContingencyItem_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the contingency-item entry kind, independent of its caption.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Eingabe-Eventualposition' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoContingencyItem_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoContingencyItem_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoContingencyItem_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The CharacterInfoComment pair labels the comment entry kind. It is distinct from
    ''' LabelMainDocumentPositionComment_1Normal further down, which has its own field.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Eingabe-Kommentar' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoComment_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoComment_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoComment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' No validation on the way in: multi-line or very long tooltip text is stored unchanged.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Eingabe-Kommentar' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoComment_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoComment_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoComment_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the subtotal entry kind, the fourth of the five PositionCharacterInfo kinds.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Eingabe-Zwischensumme' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoSubTotal_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoSubTotal_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoSubTotal_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the subtotal caption, read straight from its own field.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Eingabe-Zwischensumme' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoSubTotal_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoSubTotal_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoSubTotal_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' FormFeed closes the five PositionCharacterInfo kinds. A new kind would need its own pair of
    ''' properties and fields added in the same pattern.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Eingabe-Seitenvorschub' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoFormFeed_1Normal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoFormFeed_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoFormFeed_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the form-feed entry kind. Like every setter here, it accepts Nothing without
    ''' complaint.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Eingabe-Seitenvorschub' an.")>
    Public Overridable Property LabelMainDocumentPositionPositionCharacterInfoFormFeed_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionPositionCharacterInfoFormFeed_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionPositionCharacterInfoFormFeed_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' LabelMainDocumentPositionComment_1Normal uses a different backing field from
    ''' ...PositionCharacterInfoComment_1Normal above. Changing one caption leaves the other as it
    ''' was.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kommentar' an.")>
    Public Overridable Property LabelMainDocumentPositionComment_1Normal() As String
        Get
            Return LabelMainDocumentPositionComment_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionComment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the plain comment label. Both texts in this pair appear under the "Main
    ''' Document" category.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kommentar' an.")>
    Public Overridable Property LabelMainDocumentPositionComment_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionComment_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionComment_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for stock movement on a credit note, the last Head - Foot pair. As with the rest, an
    ''' empty string is kept as empty, not replaced.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Lagerbewegung bei Gutschrift' an.")>
    Public Overridable Property LabelMainDocumentPositionCreditStockMovement_1Normal() As String
        Get
            Return LabelMainDocumentPositionCreditStockMovement_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelMainDocumentPositionCreditStockMovement_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the credit stock-movement caption.
    ''' </summary>
    <CategoryAttribute("Main Document")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lagerbewegung bei Gutschrift' an.")>
    Public Overridable Property LabelMainDocumentPositionCreditStockMovement_3ToolTipNormal() As String
        Get
            Return LabelMainDocumentPositionCreditStockMovement_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' This setter ends the "Main Document" category. Later members use other category
            ' strings and appear in separate grid groups.
            LabelMainDocumentPositionCreditStockMovement_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region


#Region "Body - Position"

    ''' <summary>
    ''' Although this pair sits in the Body - Position region, its CategoryAttribute is
    ''' "Main_Customer_SubDistributor", so a PropertyGrid lists it under that category and not with
    ''' the "Main Document" entries.
    ''' </summary>
    <CategoryAttribute("Main_Customer_SubDistributor")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Standard-Anzeige zur Eingabe in Belegen' an.")>
    Public Overridable Property CheckBoxMainDocumentInlayShowStandard_1Normal() As String
        Get
            Return CheckBoxMainDocumentInlayShowStandard_1Normal_Private
        End Get
        Set(ByVal value As String)
            CheckBoxMainDocumentInlayShowStandard_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the same check-box caption. It shares the "Main_Customer_SubDistributor"
    ''' category, so caption and tooltip stay adjacent in the grid.
    ''' </summary>
    <CategoryAttribute("Main_Customer_SubDistributor")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Standard-Anzeige zur Eingabe in Belegen' an.")>
    Public Overridable Property CheckBoxMainDocumentInlayShowStandard_3ToolTipNormal() As String
        Get
            Return CheckBoxMainDocumentInlayShowStandard_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            CheckBoxMainDocumentInlayShowStandard_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region "Button"

    ''' <summary>
    ''' The "Button" category holds three caption/tooltip pairs, for header text, footer text and
    ''' expected delivery, six properties in all.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Kopf-Text' an.")>
    Public Overridable Property ButtonAddOnHeader_1Normal() As String
        Get
            Return ButtonAddOnHeader_1Normal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnHeader_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The header-button tooltip has its own field, and the header caption above does not depend on
    ''' it.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Kopf-Text' an.")>
    Public Overridable Property ButtonAddOnHeader_3ToolTipNormal() As String
        Get
            Return ButtonAddOnHeader_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnHeader_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Footer-button caption. It mirrors the header pair and follows the same rules: stored
    ''' unchanged and returned as stored.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Fuss-Text' an.")>
    Public Overridable Property ButtonAddOnFooter_1Normal() As String
        Get
            Return ButtonAddOnFooter_1Normal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnFooter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the footer button, held independently of its caption.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Fuss-Text' an.")>
    Public Overridable Property ButtonAddOnFooter_3ToolTipNormal() As String
        Get
            Return ButtonAddOnFooter_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnFooter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Expected-delivery button caption. It is separate from the Main Document delivery-date and
    ''' calendar-week label texts, so changing one wording does not change the others.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Voraussichtliche Lieferung' an.")>
    Public Overridable Property ButtonAddOnExpectedDelivery_1Normal() As String
        Get
            Return ButtonAddOnExpectedDelivery_1Normal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnExpectedDelivery_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip of the expected-delivery button, the last member in the "Button" category.
    ''' </summary>
    <CategoryAttribute("Button")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Voraussichtliche Lieferung' an.")>
    Public Overridable Property ButtonAddOnExpectedDelivery_3ToolTipNormal() As String
        Get
            Return ButtonAddOnExpectedDelivery_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ButtonAddOnExpectedDelivery_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "LockInfo"

    ''' <summary>
    ''' One caption/tooltip pair forms the whole "LockInfo" category, for a headline label rather
    ''' than an ordinary field label.
    ''' </summary>
    <CategoryAttribute("LockInfo")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Sperrinformation' an.")>
    Public Overridable Property LabelHeadlineLockInfo_1Normal() As String
        Get
            Return LabelHeadlineLockInfo_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlineLockInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the lock-info headline is read and written without any side effect on the
    ''' headline caption.
    ''' </summary>
    <CategoryAttribute("LockInfo")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sperrinformation' an.")>
    Public Overridable Property LabelHeadlineLockInfo_3ToolTipNormal() As String
        Get
            Return LabelHeadlineLockInfo_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlineLockInfo_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "PopUp"

    ''' <summary>
    ''' The "PopUp" category also has exactly one caption/tooltip pair, for a headline label.
    ''' </summary>
    <CategoryAttribute("PopUp")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Popup-Information' an.")>
    Public Overridable Property LabelHeadlinePopUp_1Normal() As String
        Get
            Return LabelHeadlinePopUp_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlinePopUp_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the popup headline. Null or empty values pass through unchanged, as everywhere
    ''' here.
    ''' </summary>
    <CategoryAttribute("PopUp")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Popup-Information' an.")>
    Public Overridable Property LabelHeadlinePopUp_3ToolTipNormal() As String
        Get
            Return LabelHeadlinePopUp_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlinePopUp_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "CustomerLockInfo"

    ''' <summary>
    ''' Unlike the caption properties, the two "CustomerLockInfo" members have no _1Normal or
    ''' _3ToolTipNormal suffix and no tooltip partner. Each stores one free message text.
    ''' </summary>
    <CategoryAttribute("CustomerLockInfo")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Haupt Sperr-Nachricht' ein.")>
    Public Overridable Property MessageMainCustomerLockInfo() As String
        Get
            Return MessageMainCustomerLockInfo_Private
        End Get
        Set(ByVal value As String)
            MessageMainCustomerLockInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The additional lock message is independent of the main one. Setting only one leaves the
    ''' other at whatever it last held.
    ''' </summary>
    <CategoryAttribute("CustomerLockInfo")>
    <DescriptionAttribute("Hier geben Sie die Nachricht für 'Zusatz Sperr-Nachricht' ein.")>
    Public Overridable Property MessageAdditionalCustomerLockInfo() As String
        Get
            Return MessageAdditionalCustomerLockInfo_Private
        End Get
        Set(ByVal value As String)
            MessageAdditionalCustomerLockInfo_Private = value
        End Set
    End Property


#End Region

#Region "SQL Selection-Assistant"

    ''' <summary>
    ''' "SQL Selection-Assistant" is the largest category here: one headline pair, five value-label
    ''' pairs, five list-view headings and seven radio-button pairs, 29 properties in all.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl-Assistent' an.")>
    Public Overridable Property LabelHeadlineSqlAssistant_1Normal() As String
        Get
            Return LabelHeadlineSqlAssistant_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlineSqlAssistant_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the assistant headline, stored separately from the headline caption.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl-Assistent' an.")>
    Public Overridable Property LabelHeadlineSqlAssistant_3ToolTipNormal() As String
        Get
            Return LabelHeadlineSqlAssistant_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadlineSqlAssistant_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the single-value input label. The matching radio-button caption,
    ''' RadioButtonSingleValue_1Normal, is a separate property, so both may need the same wording.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Einzel-Wert' an.")>
    Public Overridable Property LabelSingleValue_1Normal() As String
        Get
            Return LabelSingleValue_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelSingleValue_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the single-value label.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Einzel-Wert' an.")>
    Public Overridable Property LabelSingleValue_3ToolTipNormal() As String
        Get
            Return LabelSingleValue_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelSingleValue_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The range selection uses a From pair and a To pair, two captions and two tooltips, each in
    ''' its own field.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Bereich-Auswahl von' an.")>
    Public Overridable Property LabelRangeValueFrom_1Normal() As String
        Get
            Return LabelRangeValueFrom_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelRangeValueFrom_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the lower end of the range, independent of the upper end's tooltip.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Bereich-Auswahl von' an.")>
    Public Overridable Property LabelRangeValueFrom_3ToolTipNormal() As String
        Get
            Return LabelRangeValueFrom_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelRangeValueFrom_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the upper end of the range. Paired with LabelRangeValueFrom_1Normal, it gives
    ''' the two ends of one range selection.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Bereich-Auswahl bis' an.")>
    Public Overridable Property LabelRangeValueTo_1Normal() As String
        Get
            Return LabelRangeValueTo_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelRangeValueTo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the range's upper end.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Bereich-Auswahl bis' an.")>
    Public Overridable Property LabelRangeValueTo_3ToolTipNormal() As String
        Get
            Return LabelRangeValueTo_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelRangeValueTo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The between selection also uses two captions, From and And, mirroring the range pair but
    ''' with separate fields and texts.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Auswahl zwischen' an.")>
    Public Overridable Property LabelBetweenValueFrom_1Normal() As String
        Get
            Return LabelBetweenValueFrom_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelBetweenValueFrom_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the first value of the between selection.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Auswahl zwischen' an.")>
    Public Overridable Property LabelBetweenValueFrom_3ToolTipNormal() As String
        Get
            Return LabelBetweenValueFrom_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelBetweenValueFrom_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second value of the between selection, the "and" part.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Auswahl zwischen - und' an.")>
    Public Overridable Property LabelBetweenValueAnd_1Normal() As String
        Get
            Return LabelBetweenValueAnd_1Normal_Private
        End Get
        Set(ByVal value As String)
            LabelBetweenValueAnd_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the between selection's second value, the last value-label member before the
    ''' list-view headings.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Auswahl zwischen - und' an.")>
    Public Overridable Property LabelBetweenValueAnd_3ToolTipNormal() As String
        Get
            Return LabelBetweenValueAnd_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelBetweenValueAnd_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The five ListViewHeadline properties have captions only, with no tooltip counterpart. They
    ''' hold the headings for selection, operator, negation, error position and error description.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Ausgewählte Selektion' an.")>
    Public Overridable Property ListViewHeadlineSelection_1Normal() As String
        Get
            Return ListViewHeadlineSelection_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadlineSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Operator heading. Like its neighbours, it has a single _1Normal text and nothing else.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Operator' an.")>
    Public Overridable Property ListViewHeadlineOperator_1Normal() As String
        Get
            Return ListViewHeadlineOperator_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadlineOperator_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Negation heading. It is stored and returned unchanged, with no check for an empty value.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Negierung' an.")>
    Public Overridable Property ListViewHeadlineNegation_1Normal() As String
        Get
            Return ListViewHeadlineNegation_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadlineNegation_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the error-position column. The property name is used as it stands, and its
    ''' backing field is named ListViewHeadlineErrorAera_1Normal_Private to match.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Error an Stelle' an.")>
    Public Overridable Property ListViewHeadlineErrorAera_1Normal() As String
        Get
            Return ListViewHeadlineErrorAera_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadlineErrorAera_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error-description heading, the last of the five list-view headings.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Fehlerbeschreibung' an.")>
    Public Overridable Property ListViewHeadlineError_1Normal() As String
        Get
            Return ListViewHeadlineError_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadlineError_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The radio-button captions come in seven caption/tooltip pairs: SingleValue, RangeValue,
    ''' BetweenValue, and the four single-value match modes StartsWith, EndsWith, Exact and
    ''' Contains.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Einzelwert' an.")>
    Public Overridable Property RadioButtonSingleValue_1Normal() As String
        Get
            Return RadioButtonSingleValue_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValue_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the single-value radio button, separate from the single-value label tooltip
    ''' above.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Einzelwert' an.")>
    Public Overridable Property RadioButtonSingleValue_3ToolTipNormal() As String
        Get
            Return RadioButtonSingleValue_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValue_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the range radio button. Its wording is independent of the range From/To labels,
    ''' so each is set on its own.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Im Bereich von - bis' an.")>
    Public Overridable Property RadioButtonRangeValue_1Normal() As String
        Get
            Return RadioButtonRangeValue_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonRangeValue_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the range radio-button caption.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Im Bereich von - bis' an.")>
    Public Overridable Property RadioButtonRangeValue_3ToolTipNormal() As String
        Get
            Return RadioButtonRangeValue_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonRangeValue_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Between radio-button caption, the third of the three selection-mode buttons before the
    ''' match-mode buttons.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Im Bereich zwischen' an.")>
    Public Overridable Property RadioButtonBetweenValue_1Normal() As String
        Get
            Return RadioButtonBetweenValue_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonBetweenValue_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the between radio button.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Im Bereich zwischen' an.")>
    Public Overridable Property RadioButtonBetweenValue_3ToolTipNormal() As String
        Get
            Return RadioButtonBetweenValue_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonBetweenValue_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First of the four match-mode captions. Each mode has its own field, so the four texts can
    ''' differ freely.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche beginnt mit...' an.")>
    Public Overridable Property RadioButtonSingleValueStartsWith_1Normal() As String
        Get
            Return RadioButtonSingleValueStartsWith_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueStartsWith_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the starts-with mode.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche beginnt mit...' an.")>
    Public Overridable Property RadioButtonSingleValueStartsWith_3ToolTipNormal() As String
        Get
            Return RadioButtonSingleValueStartsWith_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueStartsWith_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the ends-with mode. In an alphabetical grid, ...EndsWith sorts before ...Exact
    ''' because 'n' comes before 'x'.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche endet mit...' an.")>
    Public Overridable Property RadioButtonSingleValueEndsWith_1Normal() As String
        Get
            Return RadioButtonSingleValueEndsWith_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueEndsWith_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the ends-with caption.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche endet mit...' an.")>
    Public Overridable Property RadioButtonSingleValueEndsWith_3ToolTipNormal() As String
        Get
            Return RadioButtonSingleValueEndsWith_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueEndsWith_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the exact-match mode, with no link to the other three modes' texts.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche exakt mit...' an.")>
    Public Overridable Property RadioButtonSingleValueExact_1Normal() As String
        Get
            Return RadioButtonSingleValueExact_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueExact_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the exact-match mode.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche exakt mit...' an.")>
    Public Overridable Property RadioButtonSingleValueExact_3ToolTipNormal() As String
        Get
            Return RadioButtonSingleValueExact_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueExact_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the contains mode. Alphabetically, ...Contains comes first of the four
    ''' match-mode properties, ahead of EndsWith, Exact and StartsWith.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche beinhaltet...' an.")>
    Public Overridable Property RadioButtonSingleValueContains_1Normal() As String
        Get
            Return RadioButtonSingleValueContains_1Normal_Private
        End Get
        Set(ByVal value As String)
            RadioButtonSingleValueContains_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the contains mode, the last property in the "SQL Selection-Assistant" category.
    ''' </summary>
    <CategoryAttribute("SQL Selection-Assistant")>
    <DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche beinhaltet...' an.")>
    Public Overridable Property RadioButtonSingleValueContains_3ToolTipNormal() As String
        Get
            Return RadioButtonSingleValueContains_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The final setter, like every other here, simply overwrites its field. Reading the
            ' property afterwards returns exactly the value just assigned.
            RadioButtonSingleValueContains_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

End Class
