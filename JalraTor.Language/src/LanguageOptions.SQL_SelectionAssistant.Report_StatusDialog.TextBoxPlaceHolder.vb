' Holds the editable texts for the SQL selection assistant, the report status dialog and the
' placeholder text box menu, as overridable properties of the partial LanguageOptions class.
' Almost all are strings; the rest hold Text objects. Each property passes straight through to its
' own backing field: the getter returns the field and the setter overwrites it, with no
' validation, trimming or change notification. An empty string or Nothing is therefore stored and
' returned as given. The Category and Description attributes only shape how a property grid groups
' and explains each entry, and no property reads another, so the calls may come in any order.
Imports JalraTor.Language.MVC.LanguageText

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Menu Selection-Assistant SQL-Wizard"

    ''' <summary>
    ''' Caption and tooltip properties come in pairs. The entry ending _1Normal holds the visible
    ''' caption and its partner ending _3ToolTipNormal holds the tooltip. Both share the 'SQL
    ''' Selection-Assistant' category, so a categorised property grid lists them together, and an
    ''' alphabetical grid puts the _1 entry above its _3 partner.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche beginnt mit...' an.")>
    Public Overridable Property RadioButtonRangeValueStartsWith_1Normal() As String
        Get
            ' Returns whatever the backing field currently holds. The getter never computes a
            ' default, so an unset caption comes back as the field's current content.
            Return RadioButtonRangeValueStartsWith_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites without checks. Because the property is Overridable, a derived class can
            ' add validation or a fallback by overriding both accessors.
            RadioButtonRangeValueStartsWith_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the 'starts with' caption above. It has its own field, so changing the
    ''' caption leaves this text untouched.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche beginnt mit...' an.")>
    Public Overridable Property RadioButtonRangeValueStartsWith_3ToolTipNormal() As String
        Get
            Return RadioButtonRangeValueStartsWith_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The last assignment wins. Writing the same value twice has no further effect, since
            ' the setter raises no event.
            RadioButtonRangeValueStartsWith_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the 'ends with' radio button. It follows the same plain field pattern as the
    ''' 'starts with' pair.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche endet mit...' an.")>
    Public Overridable Property RadioButtonRangeValueEndsWith_1Normal() As String
        Get
            ' No fallback to another language text is made here. Nothing stored means Nothing
            ' returned.
            Return RadioButtonRangeValueEndsWith_1Normal_Private
        End Get
        Set(value As String)
            RadioButtonRangeValueEndsWith_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the 'ends with' radio button. Its Description differs from the caption's only by
    ''' the word ToolTip, so the grid's help pane tells the two apart that way.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche endet mit...' an.")>
    Public Overridable Property RadioButtonRangeValueEndsWith_3ToolTipNormal() As String
        Get
            Return RadioButtonRangeValueEndsWith_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonRangeValueEndsWith_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the 'contains' radio button, the third of the three match-mode options in this
    ''' range group.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche beinhaltet...' an.")>
    Public Overridable Property RadioButtonRangeValueContains_1Normal() As String
        Get
            Return RadioButtonRangeValueContains_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value as given. Any surrounding spaces stay part of the caption.
            RadioButtonRangeValueContains_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the 'contains' radio button. It is independent of the caption field above.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche beinhaltet...' an.")>
    Public Overridable Property RadioButtonRangeValueContains_3ToolTipNormal() As String
        Get
            Return RadioButtonRangeValueContains_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonRangeValueContains_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the '&gt;=' option of the between group. Per its Description, this is the lower,
    ''' inclusive bound of the pair.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche >=...' an.")>
    Public Overridable Property RadioButtonBetweenValueGreaterLikeThan_1Normal() As String
        Get
            Return RadioButtonBetweenValueGreaterLikeThan_1Normal_Private
        End Get
        Set(value As String)
            ' Accepts any string, including one without '>='. The property does not enforce that
            ' the symbol appears in the caption.
            RadioButtonBetweenValueGreaterLikeThan_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the '&gt;=' option, kept in a separate field from its caption.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche >=...' an.")>
    Public Overridable Property RadioButtonBetweenValueGreaterLikeThan_3ToolTipNormal() As String
        Get
            Return RadioButtonBetweenValueGreaterLikeThan_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonBetweenValueGreaterLikeThan_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the '&lt;' option of the between group. Per its Description, this is the upper,
    ''' exclusive bound paired with the '&gt;=' option.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Suche <...' an.")>
    Public Overridable Property RadioButtonBetweenValueLessThan_1Normal() As String
        Get
            Return RadioButtonBetweenValueLessThan_1Normal_Private
        End Get
        Set(value As String)
            ' Plain assignment. Pairing with the '>=' caption is purely by naming and category; no
            ' link exists in code.
            RadioButtonBetweenValueLessThan_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the '&lt;' option.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Suche <...' an.")>
    Public Overridable Property RadioButtonBetweenValueLessThan_3ToolTipNormal() As String
        Get
            Return RadioButtonBetweenValueLessThan_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButtonBetweenValueLessThan_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Three negation check-box captions follow, for the single, range and between groups. All
    ''' three share the same Description text, so in a property grid only the property name tells
    ''' them apart.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxSingleValueNot_1Normal() As String
        Get
            Return CheckBoxSingleValueNot_1Normal_Private
        End Get
        Set(value As String)
            ' Writes only the single-value field. The range and between negation captions keep
            ' their own values.
            CheckBoxSingleValueNot_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the single-value negation check box. Its Description matches those of the other
    ''' two negation tooltips.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxSingleValueNot_3ToolTipNormal() As String
        Get
            Return CheckBoxSingleValueNot_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSingleValueNot_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Negation caption for the range group. Its Description is word for word that of the
    ''' single-value caption above.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxRangeValueNot_1Normal() As String
        Get
            Return CheckBoxRangeValueNot_1Normal_Private
        End Get
        Set(value As String)
            ' Independent field. Translating one negation caption does not fill in the others.
            CheckBoxRangeValueNot_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the range-group negation check box.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxRangeValueNot_3ToolTipNormal() As String
        Get
            Return CheckBoxRangeValueNot_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxRangeValueNot_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Negation caption for the between group, the last of the three look-alike entries.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxBetweenValueNot_1Normal() As String
        Get
            Return CheckBoxBetweenValueNot_1Normal_Private
        End Get
        Set(value As String)
            ' Same pass-through pattern. No shared default links it to the other negation
            ' captions.
            CheckBoxBetweenValueNot_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the between-group negation check box.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche negieren' an.")>
    Public Overridable Property CheckBoxBetweenValueNot_3ToolTipNormal() As String
        Get
            Return CheckBoxBetweenValueNot_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxBetweenValueNot_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Message texts follow as Single/Range pairs for each match mode: contains, exact, starts with
    ''' and ends with. Each has its own field, so setting one wording does not supply its partner.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'enthält den Wert' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageSingleValueContains() As String
        Get
            Return MessageSingleValueContains_Private
        End Get
        Set(value As String)
            ' Stores the 'contains value' wording unchanged. Nothing inserts the searched value
            ' into it here.
            MessageSingleValueContains_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Range counterpart of the 'contains value' message.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'enthält den Bereich' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageRangeValueContains() As String
        Get
            Return MessageRangeValueContains_Private
        End Get
        Set(value As String)
            MessageRangeValueContains_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for an exact single-value match.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'exakter Wert' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageSingleValueExact() As String
        Get
            Return MessageSingleValueExact_Private
        End Get
        Set(value As String)
            MessageSingleValueExact_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for an exact range match, the range partner of the message above.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'exakter Bereich' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageRangeValueExact() As String
        Get
            Return MessageRangeValueExact_Private
        End Get
        Set(value As String)
            MessageRangeValueExact_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for 'starts with value'.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'startet mit Wert' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageSingleValueStartsWith() As String
        Get
            Return MessageSingleValueStartsWith_Private
        End Get
        Set(value As String)
            MessageSingleValueStartsWith_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for 'starts with range'.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'startet mit Bereich' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageRangeValueStartsWith() As String
        Get
            Return MessageRangeValueStartsWith_Private
        End Get
        Set(value As String)
            MessageRangeValueStartsWith_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for 'ends with value'.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'endet mit Wert' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageSingleValueEndsWith() As String
        Get
            Return MessageSingleValueEndsWith_Private
        End Get
        Set(value As String)
            MessageSingleValueEndsWith_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Wording for 'ends with range', closing the eight match-mode messages.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'endet mit Bereich' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageRangeValueEndsWith() As String
        Get
            Return MessageRangeValueEndsWith_Private
        End Get
        Set(value As String)
            MessageRangeValueEndsWith_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Per the Descriptions, the True variant holds the 'exclude' wording and the False variant
    ''' below holds 'include'. The boolean in the name refers to negation being on, not to the
    ''' outcome being good.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Ausschließen' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageNegationTrue() As String
        Get
            Return MessageNegationTrue_Private
        End Get
        Set(value As String)
            MessageNegationTrue_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The 'include' wording used when negation is off.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Einschließen' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageNegationFalse() As String
        Get
            Return MessageNegationFalse_Private
        End Get
        Set(value As String)
            MessageNegationFalse_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Expression-check messages follow: one success text, one general error text and several
    ''' specific error texts. The class only stores their wording; no expression is checked here.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Ausdruck Ok' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionOk() As String
        Get
            Return MessageExpressionOk_Private
        End Get
        Set(value As String)
            ' Stored as given. An empty string here yields an empty success message wherever it is
            ' shown.
            MessageExpressionOk_Private = value
        End Set
    End Property

    ''' <summary>
    ''' General error wording, independent of the specific error texts below.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Ausdruck enthält Fehler' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionError() As String
        Get
            Return MessageExpressionError_Private
        End Get
        Set(value As String)
            MessageExpressionError_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a separator as the first character of an expression.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Trennzeichen als erstes Zeichen' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorSeperatorAtFirst() As String
        Get
            Return MessageExpressionErrorSeperatorAtFirst_Private
        End Get
        Set(value As String)
            MessageExpressionErrorSeperatorAtFirst_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a separator as the last character. It is the mirror of the message above.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Trennzeichen als letztes Zeichen' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorSeperatorAtLast() As String
        Get
            Return MessageExpressionErrorSeperatorAtLast_Private
        End Get
        Set(value As String)
            MessageExpressionErrorSeperatorAtLast_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for an empty string used inside an expression.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Leere Zeichenkette verwendet' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorEmptyString() As String
        Get
            Return MessageExpressionErrorEmptyString_Private
        End Get
        Set(value As String)
            MessageExpressionErrorEmptyString_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for an expression made of operators only.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'nur Operatoren vorhanden' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorOnlyOperator() As String
        Get
            Return MessageExpressionErrorOnlyOperator_Private
        End Get
        Set(value As String)
            MessageExpressionErrorOnlyOperator_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a negation sign that appears more than once.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Negierungszeichen mehr als einmal vorhanden' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorTooManyNegation() As String
        Get
            Return MessageExpressionErrorTooManyNegation_Private
        End Get
        Set(value As String)
            MessageExpressionErrorTooManyNegation_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a negation sign that is not at the start of a value.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Negierungszeichen nicht am Wertbeginn' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorNegationNotAtFirst() As String
        Get
            Return MessageExpressionErrorNegationNotAtFirst_Private
        End Get
        Set(value As String)
            MessageExpressionErrorNegationNotAtFirst_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a range character at the start of a value.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Bereichszeichen am Wertanfang' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorRangeCharacterAtFirst() As String
        Get
            Return MessageExpressionErrorRangeCharacterAtFirst_Private
        End Get
        Set(value As String)
            MessageExpressionErrorRangeCharacterAtFirst_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a range character at the end of a value, the counterpart of the entry
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Bereichszeichen am Wertende' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorRangeCharacterAtLast() As String
        Get
            Return MessageExpressionErrorRangeCharacterAtLast_Private
        End Get
        Set(value As String)
            MessageExpressionErrorRangeCharacterAtLast_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a range character that appears more than once.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Bereichszeichen mehr als einmal vorhanden' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorTooManyRangeCharacter() As String
        Get
            Return MessageExpressionErrorTooManyRangeCharacter_Private
        End Get
        Set(value As String)
            MessageExpressionErrorTooManyRangeCharacter_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for several wildcards placed side by side.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Platzhalter mehrfach nebeneinander vorhanden' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorTooManyWildCard() As String
        Get
            Return MessageExpressionErrorTooManyWildCard_Private
        End Get
        Set(value As String)
            MessageExpressionErrorTooManyWildCard_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a wildcard where the context does not allow one.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Platzhalter in diesem Kontext unzulässig' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorWildCardNotAllowed() As String
        Get
            Return MessageExpressionErrorWildCardNotAllowed_Private
        End Get
        Set(value As String)
            MessageExpressionErrorWildCardNotAllowed_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Error wording for a relational operator used more than once.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Vergleichsoperator mehrfach verwendet' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorTooManyRelationalOperator() As String
        Get
            Return MessageExpressionErrorTooManyRelationalOperator_Private
        End Get
        Set(value As String)
            MessageExpressionErrorTooManyRelationalOperator_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Holds just the word 'character' per its Description. The property does not combine it with
    ''' any other message itself.
    ''' </summary>
    <System.ComponentModel.Category("SQL Selection-Assistant")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht 'Zeichen' für den Auswahl-Assistenten ein.")>
    Public Overridable Property MessageExpressionErrorCharacter() As String
        Get
            Return MessageExpressionErrorCharacter_Private
        End Get
        Set(value As String)
            ' Plain assignment, like every setter in this part.
            MessageExpressionErrorCharacter_Private = value
        End Set
    End Property

#End Region

#Region "Menu Report-Status"

    ''' <summary>
    ''' Report status dialog texts follow. The headline caption and tooltip use the same
    ''' _1Normal/_3ToolTipNormal pairing as the assistant entries, under the 'Report-StatusDialog'
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Report-Status' an.")>
    Public Overridable Property LabelHeadlineReportStatus_1Normal() As String
        Get
            Return LabelHeadlineReportStatus_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineReportStatus_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the report status headline label.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Report-Status' an.")>
    Public Overridable Property LabelHeadlineReportStatus_3ToolTipNormal() As String
        Get
            Return LabelHeadlineReportStatus_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineReportStatus_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the string properties, this one holds a Text object.
    ''' DesignerSerializationVisibility.Content makes the designer serialize the object's members
    ''' rather than the property as one value. It is filed under 'Event', so a grid shows it apart
    ''' from the neighbouring report status entries.
    ''' </summary>
    <System.ComponentModel.Category("Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Status - Übergebe Datensatz - aktuell' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportStatus_RecordCount() As Text
        Get
            ' Returns the stored Text object itself. Changes made to its members through this
            ' reference act on the object the property holds.
            Return _lbl_ReportStatus_RecordCount
        End Get
        Set(value As Text)
            ' Replaces the whole Text object. After assigning Nothing, code that reads members
            ' through this property must check for Nothing first.
            _lbl_ReportStatus_RecordCount = value
        End Set
    End Property

    ''' <summary>
    ''' Text object for the maximum record count label. It also sits under 'Event' with Content
    ''' serialization, like the current-count entry above.
    ''' </summary>
    <System.ComponentModel.Category("Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Status - Übergebe Datensatz - maximal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportStatus_RecordCountMax() As Text
        Get
            Return _lbl_ReportStatus_RecordCountMax
        End Get
        Set(value As Text)
            ' Replacing this object does not touch the current-count label's object; the two
            ' fields are separate.
            _lbl_ReportStatus_RecordCountMax = value
        End Set
    End Property


    ''' <summary>
    ''' Caption and tooltip for the headline of the report preselection step, stored under
    ''' 'Report-StatusDialog'.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Report-Nachselektion' an.")>
    Public Overridable Property LabelHeadlineReportPreviewToSelection_1Normal() As String
        Get
            Return LabelHeadlineReportPreviewToSelection_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadlineReportPreviewToSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the preselection headline caption.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Report-Nachselektion' an.")>
    Public Overridable Property LabelHeadlineReportPreviewToSelection_3ToolTipNormal() As String
        Get
            Return LabelHeadlineReportPreviewToSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadlineReportPreviewToSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Newsletter headline label as a Text object, under its own 'StatusDialog_Newsletter' category
    ''' and with Content serialization for the designer.
    ''' </summary>
    <System.ComponentModel.Category("StatusDialog_Newsletter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Überschrift Label-Feldes für 'Report - Status - Newsletter - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportStatus_Newsletter_Headline() As Text
        Get
            Return _lbl_ReportStatus_Newsletter_Headline
        End Get
        Set(value As Text)
            ' Whole-object replacement. Nothing is accepted, so readers of its members must allow
            ' for it.
            _lbl_ReportStatus_Newsletter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Newsletter info label, the second Text object in the newsletter category.
    ''' </summary>
    <System.ComponentModel.Category("StatusDialog_Newsletter")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Überschrift Label-Feldes für 'Report - Status - Newsletter - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportStatus_Newsletter_Info() As Text
        Get
            Return _lbl_ReportStatus_Newsletter_Info
        End Get
        Set(value As Text)
            _lbl_ReportStatus_Newsletter_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The Description documents three placeholders: #return#, #reportname# and #ds#. The getter
    ''' returns the template with the tokens still in place, so substitution has to happen where the
    ''' text is displayed. For example, a stored 'List #reportname##return##ds# records' comes back
    ''' exactly like that.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für Ihre Ausgabe-Dialogbox ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch" & vbNewLine &
                                        "Platzhalter #reportname# - für Name der Liste / Beleg" & vbNewLine &
                                        "Platzhalter #ds# - Anzahl der Haupt-Datensätze")>
    Public Overridable Property Report_MessageLabelInfo() As String
        Get
            Return Report_MessageLabelInfo_Private
        End Get
        Set(value As String)
            ' Stores the template verbatim. Misspelt tokens are not detected, since nothing parses
            ' the value here.
            Report_MessageLabelInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Carries the same Description and placeholder set as Report_MessageLabelInfo, but has its own
    ''' backing field, so the two templates can hold different texts.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für Ihre Ausgabe-Dialogbox ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch" & vbNewLine &
                                        "Platzhalter #reportname# - für Name der Liste / Beleg" & vbNewLine &
                                        "Platzhalter #ds# - Anzahl der Haupt-Datensätze")>
    Public Overridable Property MessageReportDialogInfo() As String
        Get
            Return MessageReportDialogInfo_Private
        End Get
        Set(value As String)
            MessageReportDialogInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Only #return# is documented for this template. #reportname# and #ds# are not listed, so a
    ''' translator should not rely on them here.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für Ihre Nachselektion-Dialogbox ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    Public Overridable Property MessageReportAdditionalSelectionLabelInfo() As String
        Get
            ' Returned unchanged, with any #return# token still in the text.
            Return MessageReportAdditionalSelectionLabelInfo_Private
        End Get
        Set(value As String)
            MessageReportAdditionalSelectionLabelInfo_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Template for the step that gathers marking data. It documents the same three placeholders as
    ''' the report message above.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für Ihre Report Ausgabe-Dialogbox - Zusammenstellung der MarkierungsDaten ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch" & vbNewLine &
                                        "Platzhalter #reportname# - für Name der Liste / Beleg" & vbNewLine &
                                        "Platzhalter #ds# - Anzahl der Haupt-Datensätze")>
    Public Overridable Property Report_Marking_MessageLabelInfoSearch() As String
        Get
            Return Report_Marking_MessageLabelInfoSearch_Private
        End Get
        Set(value As String)
            Report_Marking_MessageLabelInfoSearch_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Template for the step that processes the markings. It is the partner of the gathering
    ''' template above and has a separate field.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für Ihre Report Ausgabe-Dialogbox - Bearbeitung der Markierungen ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch" & vbNewLine &
                                        "Platzhalter #reportname# - für Name der Liste / Beleg" & vbNewLine &
                                        "Platzhalter #ds# - Anzahl der Haupt-Datensätze")>
    Public Overridable Property Report_Marking_MessageLabelInfoMake() As String
        Get
            ' Raw template; the placeholder tokens are left for the caller to replace.
            Return Report_Marking_MessageLabelInfoMake_Private
        End Get
        Set(value As String)
            Report_Marking_MessageLabelInfoMake_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption and tooltip for the check box that shows detail information in the status dialog.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Anzeige von Detailsinformationen' an.")>
    Public Overridable Property CheckBox_StatusDetailsShow_1Normal() As String
        Get
            Return CheckBox_StatusDetailsShow_1Normal_Private
        End Get
        Set(value As String)
            CheckBox_StatusDetailsShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the details check box caption.
    ''' </summary>
    <System.ComponentModel.Category("Report-StatusDialog")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Anzeige von Detailsinformationen' an.")>
    Public Overridable Property CheckBox_StatusDetailsShow_3ToolTipNormal() As String
        Get
            Return CheckBox_StatusDetailsShow_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBox_StatusDetailsShow_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "TextBoxPlaceHolder"

    ''' <summary>
    ''' Placeholder text box menu texts follow, in the 'TextBoxPlaceHolder' category. Each menu
    ''' entry again has a _1Normal caption and a _3ToolTipNormal tooltip.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Beschriften' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_ToLabel_1Normal() As String
        Get
            Return Menu_TextBoxPlaceHolder_ToLabel_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the menu caption verbatim. An ampersand for a menu access key, if used, is
            ' kept as typed.
            Menu_TextBoxPlaceHolder_ToLabel_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the labelling menu entry.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Beschriften' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_ToLabel_3ToolTipNormal() As String
        Get
            Return Menu_TextBoxPlaceHolder_ToLabel_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_ToLabel_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the frame menu entry.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Rahmen' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_Frame_1Normal() As String
        Get
            Return Menu_TextBoxPlaceHolder_Frame_1Normal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_Frame_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the frame menu entry.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Rahmen' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_Frame_3ToolTipNormal() As String
        Get
            Return Menu_TextBoxPlaceHolder_Frame_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_Frame_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the background colour menu entry. The two entries after it refine the colour
    ''' choice.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hintergrundfarbe' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColor_1Normal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColor_1Normal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_BackColor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the background colour menu entry.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Hintergrundfarbe' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColor_3ToolTipNormal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_BackColor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the colour-picker entry under background colour.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hintergrundfarbe-Farbauswahl' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColorColorSelection_1Normal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColorColorSelection_1Normal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_BackColorColorSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the colour-picker entry.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Hintergrundfarbe-Farbauswahl' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColorColorSelection_3ToolTipNormal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColorColorSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_BackColorColorSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the entry that sets the colour to match the background.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Farbe wie Hintergrund' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_1Normal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_1Normal_Private
        End Get
        Set(value As String)
            Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the 'same as background' entry, the last pair in this part.
    ''' </summary>
    <System.ComponentModel.Category("TextBoxPlaceHolder")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Farbe wie Hintergrund' an.")>
    Public Overridable Property Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_3ToolTipNormal() As String
        Get
            Return Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Same pass-through as every other setter here: no event is raised and no dependent
            ' text is refreshed.
            Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

End Class
