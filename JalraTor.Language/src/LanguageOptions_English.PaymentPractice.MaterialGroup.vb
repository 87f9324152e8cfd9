Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "MaterialGroup"

#Region "Language_MaterialGroupForm"

#Region "Messages"

    ''' <summary>
    ''' Each property here overrides a member of LanguageOptions, so code that holds the base type
    ''' receives these English texts. The attributes only decide how the property grid shows an
    ''' entry. Category groups entries by exact string match, so a misspelt category opens a
    ''' separate group. Description is the help text shown under the grid for the selected row.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Nachricht für 'Warengruppe - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MaterialGroup_Killed() As String
        Get
            ' The backing field is returned as stored, and no fallback text is substituted when it
            ' was never set.
            Return _msg_MaterialGroup_Killed
        End Get
        Set(ByVal value As String)
            ' No check is made, so Nothing or an empty string is stored unchanged.
            _msg_MaterialGroup_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' This description offers only #return#. #Zeit# and #Benutzer# are listed for the
    ''' deleted-record message alone.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Nachricht für 'Warengruppe - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_MaterialGroup_DoubleRecord() As String
        Get
            ' The stored text comes back exactly as set, so any #return#, #Zeit# or #Benutzer#
            ' placeholder is still in the string; nothing in this getter replaces it.
            Return _msg_MaterialGroup_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Nothing here checks that the placeholders survive a new translation. A text without
            ' #Benutzer# is stored just the same as one that keeps it.
            _msg_MaterialGroup_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "Other"

    ''' <summary>
    ''' Attribute order makes no difference to the property grid. Category listed before Description
    ''' here behaves the same as the reverse order used in the Messages region.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein.")>
    <Category("MaterialGroup")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property Other_MaterialGroup_State_LoadingStructure() As String
        Get
            ' The getter has no side effects, so the property grid can read it as often as it
            ' repaints without changing any state.
            Return _Other_MaterialGroup_State_LoadingStructure
        End Get
        Set(value As String)
            ' Edits made in the property grid arrive through this setter and are held in this
            ' instance's field. Other language classes keep their own fields, so they are not
            ' affected.
            _Other_MaterialGroup_State_LoadingStructure = value
        End Set
    End Property

    ''' <summary>
    ''' The name marks this as a format string. If it is passed to String.Format, a {n} item whose
    ''' index is beyond the supplied arguments throws FormatException, so a translation should keep
    ''' the same format items as the English text.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein.")>
    <Category("MaterialGroup")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property Other_MaterialGroup_State_LoadingDatasetsPercent_FormatString() As String
        Get
            ' The getter returns the pattern unformatted. For example, if the text were "Loading
            ' {0}%" and it were passed to String.Format with 42, the result would be "Loading
            ' 42%".
            Return _Other_MaterialGroup_State_LoadingDatasetsPercent_FormatString
        End Get
        Set(value As String)
            ' The pattern is stored without being parsed. A stray single brace is accepted here
            ' and only raises FormatException when String.Format runs, because a literal brace
            ' must be written doubled as {{ or }}.
            _Other_MaterialGroup_State_LoadingDatasetsPercent_FormatString = value
        End Set
    End Property


    ''' <summary>
    ''' This entry has the same Description text as the two entries above it, so in the grid the
    ''' three rows are told apart by their property names.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Warengruppenstruktur laden' ein.")>
    <Category("MaterialGroup")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property Other_MaterialGroup_State_LoadingDatasetsPercent() As String
        Get
            ' This is the plain counterpart of the FormatString property above. Each has its own
            ' field, so changing one never changes the other.
            Return _Other_MaterialGroup_State_LoadingDatasetsPercent
        End Get
        Set(value As String)
            ' No check is made on the assigned value. An empty caption is stored as given and
            ' reaches any caller that reads this property through the base type.
            _Other_MaterialGroup_State_LoadingDatasetsPercent = value
        End Set
    End Property
#End Region

#End Region

#Region "Menus"
    ''' <summary>
    ''' The menu entries use the category "Menu", so the grid lists them apart from the
    ''' MaterialGroup entries of the same screen.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Transferiere die gesamte Struktur zu Shop...' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MaterialGroup_Structure_TransferAll() As Menu
        Get
            ' Content serialization tells the designer to persist the members of the returned Menu
            ' value rather than treating the value as a single assignment.
            Return _mnu_MaterialGroup_Structure_TransferAll
        End Get
        Set(value As Menu)
            ' Nothing is accepted here without complaint. Callers that read members of the
            ' returned Menu would then have no object to read from.
            _mnu_MaterialGroup_Structure_TransferAll = value
        End Set
    End Property

    ''' <summary>
    ''' Copying and transferring the whole structure are separate menu entries with separate fields,
    ''' so each can carry its own wording.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Kopiere die gesamte Struktur zu Shop...' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MaterialGroup_Structure_CopyAll() As Menu
        Get
            ' The getter returns whatever the field holds at that moment and builds no default
            ' Menu when the field is empty.
            Return _mnu_MaterialGroup_Structure_CopyAll
        End Get
        Set(value As Menu)
            ' Replacing the Menu here replaces the whole entry. Callers that kept the previous
            ' value still hold that earlier one.
            _mnu_MaterialGroup_Structure_CopyAll = value
        End Set
    End Property

    ''' <summary>
    ''' This is the counterpart of TransferAll for the selected material group and its subgroups.
    ''' According to the descriptions, the All variants act on the whole structure instead.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Transferiere die ausgewählte Warengruppe mit Untergruppen zu Shop...' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MaterialGroup_Structure_Transfer() As Menu
        Get
            ' The value is returned as stored and is not combined with any other menu entry.
            Return _mnu_MaterialGroup_Structure_Transfer
        End Get
        Set(value As Menu)
            ' Assignment here affects only this entry; the Copy entry for the selected group keeps
            ' its own field.
            _mnu_MaterialGroup_Structure_Transfer = value
        End Set
    End Property

    ''' <summary>
    ''' This entry completes the pattern of transfer or copy applied to either the whole structure
    ''' or the selected group, giving four independent Menu entries.
    ''' </summary>
    <Category("Menu")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Kopiere die ausgewählte Warengruppe mit Untergruppen  zu Shop...' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MaterialGroup_Structure_Copy() As Menu
        Get
            ' The getter returns the field unchanged and does no lookup in any other language.
            Return _mnu_MaterialGroup_Structure_Copy
        End Get
        Set(value As Menu)
            ' The setter stores the value directly, with no validation or change notification.
            _mnu_MaterialGroup_Structure_Copy = value
        End Set
    End Property

    ''' <summary>
    ''' The tab captions are plain strings: one for Normal and one per shop, Shop1 to Shop5. Each is
    ''' a separate override, so another shop tab needs a new member here and in LanguageOptions,
    ''' because Overrides requires a matching base member.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Normal' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Normal() As String
        Get
            ' The tab captions are typed String, unlike the Menu entries above. Only a single text
            ' is kept per tab, with no further members for Content serialization to write out.
            Return _tabpg_MaterialGroup_Structure_Normal
        End Get
        Set(value As String)
            ' An empty string is accepted and stored as given.
            _tabpg_MaterialGroup_Structure_Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing in this class ties the digit in the name to a tab index. The name alone marks which
    ''' shop tab the caption is meant for.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Shop 1' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Shop1() As String
        Get
            ' The Shop 1 caption is returned exactly as stored.
            Return _tabpg_MaterialGroup_Structure_Shop1
        End Get
        Set(value As String)
            ' The Shop 1 caption is stored as given, with no check against the other tab captions,
            ' so duplicates are accepted.
            _tabpg_MaterialGroup_Structure_Shop1 = value
        End Set
    End Property
    ''' <summary>
    ''' The Shop 2 caption follows the same pattern as Shop 1, with its own backing field.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Shop 2' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Shop2() As String
        Get
            ' The getter returns the Shop 2 field without any fallback text.
            Return _tabpg_MaterialGroup_Structure_Shop2
        End Get
        Set(value As String)
            ' Setting this caption leaves the other tabs' fields unchanged.
            _tabpg_MaterialGroup_Structure_Shop2 = value
        End Set
    End Property
    ''' <summary>
    ''' The Shop 3 caption, one of the five numbered shop tabs with their own overrides.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Shop 3' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Shop3() As String
        Get
            ' The Shop 3 field is returned unchanged.
            Return _tabpg_MaterialGroup_Structure_Shop3
        End Get
        Set(value As String)
            ' The value is stored as given, including Nothing.
            _tabpg_MaterialGroup_Structure_Shop3 = value
        End Set
    End Property

    ''' <summary>
    ''' The Shop 4 caption, a separate property and field like the other shop tabs.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Shop 4' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Shop4() As String
        Get
            ' The Shop 4 field is returned as stored.
            Return _tabpg_MaterialGroup_Structure_Shop4
        End Get
        Set(value As String)
            ' The setter performs no validation or trimming.
            _tabpg_MaterialGroup_Structure_Shop4 = value
        End Set
    End Property

    ''' <summary>
    ''' Shop 5 is the highest numbered shop tab overridden here.
    ''' </summary>
    <Category("MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für das Haupt-Menü 'Warengruppe - Struktur - Shop 5' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property tabpg_MaterialGroup_Structure_Shop5() As String
        Get
            ' The Shop 5 field is returned unchanged.
            Return _tabpg_MaterialGroup_Structure_Shop5
        End Get
        Set(value As String)
            ' The value is assigned directly to the Shop 5 field.
            _tabpg_MaterialGroup_Structure_Shop5 = value
        End Set
    End Property

#End Region

#End Region

#Region "PaymentPractice"
#Region "Language_PaymentPracticeForm"

#Region "Buttons"
    ''' <summary>
    ''' The button uses TextType while the labels and text boxes use Text. An override must keep the
    ''' base property's type exactly, so the two cannot be swapped here.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zahlung-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_PaymentPractice() As TextType
        Get
            ' The button's TextType value is returned as held. With Content serialization, the
            ' designer writes its members out individually.
            Return _btn_PaymentPractice
        End Get
        Set(ByVal value As TextType)
            ' The assignment continues on the next line through implicit line continuation after
            ' "=", so it is a single statement.
            _btn_PaymentPractice =
                value
        End Set
    End Property

#End Region

#Region "Labels"
    ''' <summary>
    ''' All labels of the payment screen share the category "PaymentPractice" with the button and
    ''' the text boxes. The grid therefore shows them in one group, in alphabetical order unless it
    ''' is set to categorised or unsorted view.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Headline() As Text
        Get
            ' The main heading of the payment form is returned as the Text value held in its
            ' field.
            Return _lbl_PaymentPractice_Headline
        End Get
        Set(ByVal value As Text)
            ' The new heading is stored without any check that it is non-empty.
            _lbl_PaymentPractice_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' This entry shares its Description text with the Search and Selection headings below, so the
    ''' grid shows the same help for all three.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Headline_Register() As Text
        Get
            ' The register heading is returned from its own field, independent of the main
            ' heading.
            Return _lbl_PaymentPractice_Headline_Register
        End Get
        Set(ByVal value As Text)
            ' The assignment is split across two lines but is one statement.
            _lbl_PaymentPractice_Headline_Register =
                value
        End Set
    End Property
    ''' <summary>
    ''' The search heading shares its help text with the register heading, so the property name is
    ''' what identifies the row.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Headline_Search() As Text
        Get
            ' The search heading is returned unchanged.
            Return _lbl_PaymentPractice_Headline_Search
        End Get
        Set(ByVal value As Text)
            ' Storing a new search heading leaves the register and selection headings as they
            ' were.
            _lbl_PaymentPractice_Headline_Search =
                value
        End Set
    End Property

    ''' <summary>
    ''' The selection heading is the third payment-practice heading that shares the same
    ''' Description.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Headline_Selection() As Text
        Get
            ' The selection heading is returned from its own field.
            Return _lbl_PaymentPractice_Headline_Selection
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly, with no validation.
            _lbl_PaymentPractice_Headline_Selection =
                value
        End Set
    End Property
    ''' <summary>
    ''' This heading belongs to the listing of incoming-payment types, and it is kept apart from the
    ''' payment-practice headings above.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlungseingang-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_PaymentType_Headline_Selection() As Text
        Get
            ' This getter returns the incoming-payment listing heading. It is not linked to the
            ' payment-practice selection heading above.
            Return _lbl_PaymentPractice_PaymentType_Headline_Selection
        End Get
        Set(ByVal value As Text)
            ' The setter stores the value as given.
            _lbl_PaymentPractice_PaymentType_Headline_Selection =
                value
        End Set
    End Property

    ''' <summary>
    ''' The label for the Matchcode field. Its text box counterpart is txt_PaymentPractice_Matchcode
    ''' in the Textboxes region.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Matchcode() As Text
        Get
            ' The Matchcode label is returned unchanged.
            Return _lbl_PaymentPractice_Matchcode
        End Get
        Set(ByVal value As Text)
            ' The value is stored directly, with no check.
            _lbl_PaymentPractice_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' This is the label of the payment-type field itself, separate from the PaymentType listing
    ''' heading, which has its own property.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Art der Zahlung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_PaymentType() As Text
        Get
            ' The payment-type label is returned as stored.
            Return _lbl_PaymentPractice_PaymentType
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_PaymentType =
                value
        End Set
    End Property
    ''' <summary>
    ''' The caption for the data medium exchange option. No text box for it is overridden in this
    ''' class.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Datenträgeraustausch (D.T.A.)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_DataMediumExchange() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_DataMediumExchange
        End Get
        Set(ByVal value As Text)
            ' The setter performs no validation.
            _lbl_PaymentPractice_DataMediumExchange =
                value
        End Set
    End Property
    ''' <summary>
    ''' Discount periods 1 and 2 and the total period each have their own label. The matching text
    ''' boxes follow further down under the same suffixes.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscountPeriod1() As Text
        Get
            ' The first discount period label is returned from its own field.
            Return _lbl_PaymentPractice_CashDiscountPeriod1
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_CashDiscountPeriod1 =
                value
        End Set
    End Property
    ''' <summary>
    ''' Discount period 2 has its own label, independent of period 1.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscountPeriod2() As Text
        Get
            ' The period 2 label is returned unchanged.
            Return _lbl_PaymentPractice_CashDiscountPeriod2
        End Get
        Set(ByVal value As Text)
            ' The assignment is one statement split across two lines.
            _lbl_PaymentPractice_CashDiscountPeriod2 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The total discount period is captioned separately from the two individual periods.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto-Frist Gesamt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscountPeriodComplete() As Text
        Get
            ' The getter returns the stored caption, which nothing here builds from the two period
            ' labels.
            Return _lbl_PaymentPractice_CashDiscountPeriodComplete
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_CashDiscountPeriodComplete =
                value
        End Set
    End Property
    ''' <summary>
    ''' The first discount label refers to the discount itself, whereas CashDiscountPeriod1 labels
    ''' its period.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscount1() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_CashDiscount1
        End Get
        Set(ByVal value As Text)
            ' The value is stored directly.
            _lbl_PaymentPractice_CashDiscount1 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The label for the second discount, alongside the period 2 label above.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscount2() As Text
        Get
            ' The getter returns the field as stored.
            Return _lbl_PaymentPractice_CashDiscount2
        End Get
        Set(ByVal value As Text)
            ' The setter performs no validation.
            _lbl_PaymentPractice_CashDiscount2 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The total discount label has its own field, and nothing here derives it from discounts 1 and
    ''' 2.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Skonto Gesamt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashDiscountComplete() As Text
        Get
            ' The getter returns the stored caption unchanged.
            Return _lbl_PaymentPractice_CashDiscountComplete
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_CashDiscountComplete =
                value
        End Set
    End Property

    ''' <summary>
    ''' The header text label is paired with the footer label below, and each has a separate field.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Kopftext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Header() As Text
        Get
            ' The header label is returned unchanged.
            Return _lbl_PaymentPractice_Header
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given, including Nothing.
            _lbl_PaymentPractice_Header = value
        End Set
    End Property

    ''' <summary>
    ''' The footer text label is independent of the header label.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Fusstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_Footer() As Text
        Get
            ' The footer label is returned as stored.
            Return _lbl_PaymentPractice_Footer
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly.
            _lbl_PaymentPractice_Footer = value
        End Set
    End Property
    ''' <summary>
    ''' Valuta in days and the valuta date are separate captions, so a change to one does not carry
    ''' over to the other.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Valuta in Tagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_ValutaDays() As Text
        Get
            ' The getter returns the caption for valuta in days.
            Return _lbl_PaymentPractice_ValutaDays
        End Get
        Set(ByVal value As Text)
            ' The value is stored without any check.
            _lbl_PaymentPractice_ValutaDays = value
        End Set
    End Property
    ''' <summary>
    ''' The caption for the valuta date field.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Valuta-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_ValutaDate() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_ValutaDate
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_ValutaDate = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the "book from" date.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Buchen ab (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_BookingFromDate() As Text
        Get
            ' The getter returns the stored caption.
            Return _lbl_PaymentPractice_BookingFromDate
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly.
            _lbl_PaymentPractice_BookingFromDate = value
        End Set
    End Property

    ''' <summary>
    ''' The part-payment label is named PartPayment, while its text box is
    ''' txt_PaymentPractice_PartialPayment.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Anzahl der (Teil)Zahlungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_PartPayment() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_PartPayment
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_PartPayment = value
        End Set
    End Property

    ''' <summary>
    ''' The net and gross cash-on-delivery charges have separate captions. When translating, both
    ''' should name the same charge and differ only in net versus gross.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Nachnahmegebühr (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashOnDeliveryCharge() As Text
        Get
            ' The net charge caption. The gross variant below has its own field.
            Return _lbl_PaymentPractice_CashOnDeliveryCharge
        End Get
        Set(ByVal value As Text)
            ' Setting the net caption leaves the gross caption as it was.
            _lbl_PaymentPractice_CashOnDeliveryCharge = value
        End Set
    End Property

    ''' <summary>
    ''' The gross cash-on-delivery charge caption, the counterpart of the net entry above.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Nachnahmegebühr (Brutto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_CashOnDeliveryChargeGross() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_CashOnDeliveryChargeGross
        End Get
        Set(ByVal value As Text)
            ' The value is stored without validation.
            _lbl_PaymentPractice_CashOnDeliveryChargeGross = value
        End Set
    End Property

    ''' <summary>
    ''' This is only the caption of the option that sets delivery costs to zero, and no cost is
    ''' computed in this class.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Lieferkosten auf 0 setzen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_NoneCostOfDelivery() As Text
        Get
            ' The getter returns the caption as stored.
            Return _lbl_PaymentPractice_NoneCostOfDelivery
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _lbl_PaymentPractice_NoneCostOfDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for the shop icon display option.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Zahlung-Art - Icon - Anzeige Shop' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PaymentPractice_IconShop() As Text
        Get
            ' The getter returns the field unchanged.
            Return _lbl_PaymentPractice_IconShop
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly.
            _lbl_PaymentPractice_IconShop = value
        End Set
    End Property
#End Region

#Region "Textboxes"
    ''' <summary>
    ''' The text boxes pair with the labels of the same suffix for Matchcode, the discount periods
    ''' and the discounts. The part-payment box is named PartialPayment while its label is
    ''' PartPayment, so search for both spellings when renaming.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_Matchcode() As Text
        Get
            ' The Matchcode text box's Text value is returned as held, separate from the Matchcode
            ' label.
            Return _txt_PaymentPractice_Matchcode
        End Get
        Set(ByVal value As Text)
            ' The assignment is one statement split across two lines.
            _txt_PaymentPractice_Matchcode =
                value
        End Set
    End Property
    ''' <summary>
    ''' The partial-payment text box pairs with the label named PartPayment.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Teilzahlungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_PartialPayment() As Text
        Get
            ' The getter returns the field unchanged.
            Return _txt_PaymentPractice_PartialPayment
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _txt_PaymentPractice_PartialPayment =
                value
        End Set
    End Property
    ''' <summary>
    ''' The text box for discount period 1, matching lbl_PaymentPractice_CashDiscountPeriod1.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_CashDiscountPeriod1() As Text
        Get
            ' The getter returns the field as stored.
            Return _txt_PaymentPractice_CashDiscountPeriod1
        End Get
        Set(ByVal value As Text)
            ' The value is stored without validation.
            _txt_PaymentPractice_CashDiscountPeriod1 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The text box for discount period 2, with its own field.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_CashDiscountPeriod2() As Text
        Get
            ' The getter returns the field unchanged.
            Return _txt_PaymentPractice_CashDiscountPeriod2
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly.
            _txt_PaymentPractice_CashDiscountPeriod2 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The total discount period has its own text box next to periods 1 and 2. Renaming one of the
    ''' three means renaming the matching label and base member as well.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto-Frist Gesamt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_CashDiscountPeriodComplete() As Text
        Get
            ' The getter returns the stored value of the total period text box.
            Return _txt_PaymentPractice_CashDiscountPeriodComplete
        End Get
        Set(ByVal value As Text)
            ' The value is stored as given.
            _txt_PaymentPractice_CashDiscountPeriodComplete =
                value
        End Set
    End Property
    ''' <summary>
    ''' The text box for discount 1, matching lbl_PaymentPractice_CashDiscount1.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_CashDiscount1() As Text
        Get
            ' The getter returns the field unchanged.
            Return _txt_PaymentPractice_CashDiscount1
        End Get
        Set(ByVal value As Text)
            ' The value is stored without validation.
            _txt_PaymentPractice_CashDiscount1 =
                value
        End Set
    End Property
    ''' <summary>
    ''' The text box for discount 2. No text box for the total discount is overridden in this class.
    ''' </summary>
    <Category("PaymentPractice")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PaymentPractice_CashDiscount2() As Text
        Get
            ' The getter returns the field as stored.
            Return _txt_PaymentPractice_CashDiscount2
        End Get
        Set(ByVal value As Text)
            ' The value is assigned directly, with no check.
            _txt_PaymentPractice_CashDiscount2 =
                value
        End Set
    End Property

#End Region

#End Region
#End Region

End Class
