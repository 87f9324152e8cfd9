' Holds the captions, tooltips, list headings, radio-button texts and message texts for three
' areas of the user interface as overridable properties of LanguageOptions: running changes of
' article internet info, seasons, and sales types. Each property is a pass-through to its own
' private backing field, and no field gets an initial value, so an unset property returns Nothing.
' The Category and Description attributes group and explain the properties when they are shown in
' a PropertyGrid or designer. Most properties also carry DesignerSerializationVisibility.Content,
' which tells the designer to serialize the value's contents. The only logic is in the two
' internet-info text-field setters, which ignore Nothing; message strings are stored with their
' placeholder tokens left in place.
Imports System.ComponentModel
Imports System.Environment
Imports System.Resources

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "RunningChanges_ArticleInternetInfo"

    ''' <summary>
    ''' Beschrifung des TextFeldes.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Info' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_Info_1Normal As String
        Get
            ' Returns the stored caption as it is. Before the first assignment the String field is
            ' Nothing, not an empty string, so code that measures or concatenates the caption must
            ' allow for that.
            Return Label_RunningChanges_ArticleInternetInfo_Info_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value with no trimming or null check. Nothing and empty strings are both
            ' accepted and come back unchanged from the getter.
            Label_RunningChanges_ArticleInternetInfo_Info_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the Info caption. The digit in the suffix (1Normal, 3ToolTipNormal) makes
    ''' each caption sort directly ahead of its tooltip partner when names are ordered
    ''' alphabetically, as a PropertyGrid does inside a category.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_Info_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Info' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_Info_3ToolTipNormal As String
        Get
            ' The tooltip is kept in its own field, so setting the Info caption does not fill its
            ' tooltip, and the tooltip stays Nothing until it is assigned.
            Return Label_RunningChanges_ArticleInternetInfo_Info_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Plain assignment. Assigning Nothing here clears the tooltip, unlike the two txt_
            ' setters further down, which refuse Nothing.
            Label_RunningChanges_ArticleInternetInfo_Info_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Only this property reads or writes this field, so a derived class that overrides the
    ''' property decides whether the field is used at all.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_Info_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung des TextFeldes.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Info - Shop aktiv' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActive_1Normal As String
        Get
            ' The ShopActive caption works like the Info caption. The two have separate
            ' Description texts, so the grid's help line tells them apart even though both
            ' summaries are identical.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActive_1Normal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActive_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the ShopActive caption. It starts as Nothing because no initializer is
    ''' given.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_ShopActive_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Info - Shop aktiv' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActive_3ToolTipNormal As String
        Get
            ' Tooltip for ShopActive, returned exactly as stored.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActive_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActive_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the ShopActive tooltip. It is independent of the caption field above.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_ShopActive_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung des TextFeldes.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Shop aktiv von' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_1Normal As String
        Get
            ' The "from" caption of the shop-activity range. Its "to" counterpart is the
            ' ShopActiveTill pair below, while the matching text field further down is named
            ' ShopActiveFrom.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_1Normal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the ShopActiveFrom caption.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Shop aktiv von' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_3ToolTipNormal As String
        Get
            ' Tooltip for the ShopActiveFrom caption, returned unchanged.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_3ToolTipNormal_Private = value
        End Set
    End Property
    Private Label_RunningChanges_ArticleInternetInfo_ShopActiveFrom_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung des TextFeldes.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Shop aktiv bis' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_1Normal As String
        Get
            ' The end of the range uses the word Till in these label names but To in the txt_
            ' property further down. Code that looks members up by name must use each spelling
            ' exactly as declared.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_1Normal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the ShopActiveTill caption.
    ''' </summary>
    Private Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Änderungen fortlaufend - Artikel Internetinformation - Shop aktiv bis' an.")> _
    Public Overridable Property Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_3ToolTipNormal As String
        Get
            ' Tooltip for the ShopActiveTill caption, returned unchanged.
            Return Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_3ToolTipNormal_Private = value
        End Set
    End Property
    Private Label_RunningChanges_ArticleInternetInfo_ShopActiveTill_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Text-Feld Beschriftung.
    ''' </summary>
    <Category("RunningChanges_Article_InternetInfo"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Änderungen fortlaufend - Artikel - Internetinformation - Shop 1 aktiv von' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_RunningChanges_Article_InternetInfo_ShopActiveFrom As Text
        Get
            ' Returns Nothing until a non-null value has been assigned at least once, because the
            ' setter below never stores Nothing.
            Return _txt_RunningChanges_Article_InternetInfo_ShopActiveFrom
        End Get
        Set(value As Text)
            ' Assigning Nothing is silently ignored, so the previous instance stays in place. For
            ' example, assigning object A and then Nothing leaves A readable. The setter therefore
            ' cannot clear the value; only a derived override that bypasses this check could.
            If value IsNot Nothing Then _txt_RunningChanges_Article_InternetInfo_ShopActiveFrom = value
        End Set
    End Property
    ''' <summary>
    ''' This property's Category is "RunningChanges_Article_InternetInfo", with an extra underscore.
    ''' That string differs from the "RunningChanges_ArticleInternetInfo" used by its neighbours, so
    ''' a PropertyGrid shows this field and its To partner under a separate group.
    ''' </summary>
    Private _txt_RunningChanges_Article_InternetInfo_ShopActiveFrom As Text

    ''' <summary>
    ''' Text-Feld Beschriftung.
    ''' </summary>
    <Category("RunningChanges_Article_InternetInfo"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Änderungen fortlaufend - Artikel - Internetinformation - Shop 1 aktiv bis' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_RunningChanges_Article_InternetInfo_ShopActiveTo As Text
        Get
            ' Same behaviour as the From text field: the getter returns Nothing until the first
            ' non-null assignment.
            Return _txt_RunningChanges_Article_InternetInfo_ShopActiveTo
        End Get
        Set(value As Text)
            ' Like the From setter, this drops Nothing and keeps the earlier value. Changing the
            ' guard in one setter but not the other would make the pair behave differently.
            If value IsNot Nothing Then _txt_RunningChanges_Article_InternetInfo_ShopActiveTo = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field that only ever receives non-null values through the property. Its initial
    ''' value is still Nothing.
    ''' </summary>
    Private _txt_RunningChanges_Article_InternetInfo_ShopActiveTo As Text

    ''' <summary>
    ''' Beschrifung eines RadioButton s.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 1' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop1_1Normal As String
        Get
            ' Shop1 to Shop5 form five identical caption/tooltip pairs, each with its own two
            ' fields. Supporting another shop means adding another property pair with matching
            ' backing fields; no list or index ties them together.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop1_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the Shop1 radio caption without checks.
            RadioButton_RunningChanges_ArticleInternetInfo_Shop1_1Normal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop1_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 1' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop1_3ToolTipNormal As String
        Get
            ' Tooltip for the Shop1 radio button, stored separately from its caption.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop1_3ToolTipNormal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop1_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung eines RadioButton s.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 2' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop2_1Normal As String
        Get
            ' Caption for the Shop2 radio button. The only difference from the Shop1 member is the
            ' shop number in the name and in the Description.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop2_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop2_1Normal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop2_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 2' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop2_3ToolTipNormal As String
        Get
            ' Tooltip for the Shop2 radio button.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop2_3ToolTipNormal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop2_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung eines RadioButton s.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 3' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop3_1Normal As String
        Get
            ' Caption for the Shop3 radio button. It is read and written in the same way as the
            ' other shop captions.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop3_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop3_1Normal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop3_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 3' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop3_3ToolTipNormal As String
        Get
            ' Tooltip for the Shop3 radio button.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop3_3ToolTipNormal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop3_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung eines RadioButton s.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 4' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop4_1Normal As String
        Get
            ' Caption for the Shop4 radio button.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop4_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop4_1Normal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop4_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 4' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop4_3ToolTipNormal As String
        Get
            ' Tooltip for the Shop4 radio button.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop4_3ToolTipNormal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop4_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Beschrifung eines RadioButton s.
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 5' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop5_1Normal As String
        Get
            ' Caption for Shop5, the last of the five shop radio buttons declared here.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop5_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop5_1Normal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop5_1Normal_Private As String

    ''' <summary>
    ''' ToolTip Narichten
    ''' </summary>
    <Category("RunningChanges_ArticleInternetInfo"), _
     Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Änderungen fortlaufend - Artikel Internetinformation - Auswahl Shop 5' an.")> _
    Public Overridable Property RadioButton_RunningChanges_ArticleInternetInfo_Shop5_3ToolTipNormal As String
        Get
            ' Tooltip for Shop5. Like every shop tooltip, it returns Nothing until it is set.
            Return RadioButton_RunningChanges_ArticleInternetInfo_Shop5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_RunningChanges_ArticleInternetInfo_Shop5_3ToolTipNormal_Private = value
        End Set
    End Property
    Private RadioButton_RunningChanges_ArticleInternetInfo_Shop5_3ToolTipNormal_Private As String

#End Region


#Region "Saisons"

    ''' <summary>
    ''' Button Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Saison' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Saison() As TextType
        Get
            ' The button caption is typed TextType, while the labels below use Text. Values of one
            ' type cannot be assigned to the other property without a conversion that this code
            ' does not provide.
            Return _btn_Saison
        End Get
        Set(value As TextType)
            ' Unlike the internet-info text fields, this setter accepts Nothing, so the button
            ' caption can be cleared.
            _btn_Saison = value
        End Set
    End Property
    Private _btn_Saison As TextType

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Headline() As Text
        Get
            ' Headline label for the season area. It is a plain pass-through to its field.
            Return _lbl_Saison_Headline
        End Get
        Set(value As Text)
            _lbl_Saison_Headline = value
        End Set
    End Property
    Private _lbl_Saison_Headline As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Headline_Register() As Text
        Get
            ' The Register, Search and Selection headline properties carry the same Description
            ' text, so the grid's help line is identical for all three; only the property name
            ' tells them apart.
            Return _lbl_Saison_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Register = value
        End Set
    End Property
    Private _lbl_Saison_Headline_Register As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Headline_Search() As Text
        Get
            ' Search variant of the season list headline. It is stored independently of the
            ' Register and Selection variants.
            Return _lbl_Saison_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Search = value
        End Set
    End Property
    Private _lbl_Saison_Headline_Search As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Headline_Selection() As Text
        Get
            ' Selection variant of the season list headline. Setting it does not affect the other
            ' two variants.
            Return _lbl_Saison_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Saison_Headline_Selection = value
        End Set
    End Property
    Private _lbl_Saison_Headline_Selection As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Matchcode' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Matchcode() As Text
        Get
            ' The season matchcode has both a label (this property) and a text-field property of
            ' its own. The two are set separately and never copied into each other.
            Return _lbl_Saison_Matchcode
        End Get
        Set(value As Text)
            _lbl_Saison_Matchcode = value
        End Set
    End Property
    Private _lbl_Saison_Matchcode As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Saison - Jahresangabe' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Saison_Year() As Text
        Get
            ' Label for the season year. It pairs with txt_Saison_Year, but nothing here links the
            ' two values.
            Return _lbl_Saison_Year
        End Get
        Set(value As Text)
            _lbl_Saison_Year = value
        End Set
    End Property
    Private _lbl_Saison_Year As Text

    ''' <summary>
    ''' Text-Feld Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Saison - Matchcode' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Saison_Matchcode() As Text
        Get
            ' Text-field entry for the season matchcode. Unlike the internet-info txt_ properties,
            ' its setter accepts Nothing.
            Return _txt_Saison_Matchcode
        End Get
        Set(value As Text)
            _txt_Saison_Matchcode = value
        End Set
    End Property
    Private _txt_Saison_Matchcode As Text

    ''' <summary>
    ''' Text-Feld Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Saison - Jahresangabe' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Saison_Year() As Text
        Get
            ' Text-field entry for the season year. Plain get and set, with no validation of the
            ' year.
            Return _txt_Saison_Year
        End Get
        Set(value As Text)
            _txt_Saison_Year = value
        End Set
    End Property
    Private _txt_Saison_Year As Text

    ''' <summary>
    ''' List-View Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des List-View für 'Saison - Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_Saison() As Text
        Get
            ' Text for the season list view as a whole. Its single column header is the separate
            ' String property below.
            Return _lsv_Saison
        End Get
        Set(value As Text)
            _lsv_Saison = value
        End Set
    End Property
    Private _lsv_Saison As Text

    ''' <summary>
    ''' List-View-Columns Beschriftung.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Saison - Matchcode' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Saison_Matchcode() As String
        Get
            ' The column header is a plain String rather than a Text, so it is assigned and
            ' returned directly.
            Return _lsv_clm_Saison_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Saison_Matchcode = value
        End Set
    End Property
    Private _lsv_clm_Saison_Matchcode As String

    ''' <summary>
    ''' Meldungen.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Nachricht für 'Saison - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Saison_Delete() As String
        Get
            ' The delete message is returned exactly as stored, placeholders included. For
            ' example, a stored value of "A#return#B" comes back as "A#return#B"; the token is not
            ' replaced by this class.
            Return _msg_Saison_Delete
        End Get
        Set(value As String)
            _msg_Saison_Delete = value
        End Set
    End Property
    Private _msg_Saison_Delete As String

    ''' <summary>
    ''' Meldungen.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Nachricht für 'Saison - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Saison_Killed() As String
        Get
            ' This message may contain three tokens, #return#, #Zeit# and #Benutzer#, per the
            ' Description. All three stay literal here, so the code that displays the message must
            ' supply the deletion time and user.
            Return _msg_Saison_Killed
        End Get
        Set(value As String)
            _msg_Saison_Killed = value
        End Set
    End Property
    Private _msg_Saison_Killed As String

    ''' <summary>
    ''' Meldungen.
    ''' </summary>
    <Category("Saison"), _
     Description("Hier geben Sie die Nachricht für 'Saison - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Saison_DoubleRecord() As String
        Get
            ' Duplicate-record message for seasons. Only #return# is documented for it, and the
            ' token is kept as entered.
            Return _msg_Saison_DoubleRecord
        End Get
        Set(value As String)
            _msg_Saison_DoubleRecord = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the duplicate message. It is Nothing until assigned, so a caller that
    ''' formats it must handle that case.
    ''' </summary>
    Private _msg_Saison_DoubleRecord As String

#End Region


#Region "SalesType"

    ''' <summary>
    ''' Button Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Verkaufs-Art' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_SalesType() As TextType
        Get
            ' Sales-type button caption, typed TextType like the season button. Its setter accepts
            ' Nothing.
            Return _btn_SalesType
        End Get
        Set(value As TextType)
            _btn_SalesType = value
        End Set
    End Property
    Private _btn_SalesType As TextType

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Headline() As Text
        Get
            ' Headline label for the sales-type area. It is a pass-through to its own field.
            Return _lbl_SalesType_Headline
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline = value
        End Set
    End Property
    Private _lbl_SalesType_Headline As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Headline_Register() As Text
        Get
            ' As with seasons, the Register, Search and Selection headlines share one Description
            ' text and differ only by name.
            Return _lbl_SalesType_Headline_Register
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Register = value
        End Set
    End Property
    Private _lbl_SalesType_Headline_Register As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Headline_Search() As Text
        Get
            ' Search variant of the sales-type list headline.
            Return _lbl_SalesType_Headline_Search
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Search = value
        End Set
    End Property
    Private _lbl_SalesType_Headline_Search As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Überschrift der Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Headline_Selection() As Text
        Get
            ' Selection variant of the sales-type list headline.
            Return _lbl_SalesType_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_SalesType_Headline_Selection = value
        End Set
    End Property
    Private _lbl_SalesType_Headline_Selection As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Matchcode' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Matchcode() As Text
        Get
            ' Label for the sales-type matchcode. Its text-field counterpart is
            ' txt_SalesType_Matchcode.
            Return _lbl_SalesType_Matchcode
        End Get
        Set(value As Text)
            _lbl_SalesType_Matchcode = value
        End Set
    End Property
    Private _lbl_SalesType_Matchcode As Text

    ''' <summary>
    ''' Label Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufs-Art - Art' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_SalesType_Character() As Text
        Get
            ' Label for the sales-type kind (Art). The two options of that choice are given by the
            ' rad_ properties below.
            Return _lbl_SalesType_Character
        End Get
        Set(value As Text)
            _lbl_SalesType_Character = value
        End Set
    End Property
    Private _lbl_SalesType_Character As Text

    ''' <summary>
    ''' Text-Feld Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verkaufs-Art - Matchcode' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_SalesType_Matchcode() As Text
        Get
            ' Text-field entry for the sales-type matchcode. There is no year field here, unlike
            ' the season area.
            Return _txt_SalesType_Matchcode
        End Get
        Set(value As Text)
            _txt_SalesType_Matchcode = value
        End Set
    End Property
    Private _txt_SalesType_Matchcode As Text

    ''' <summary>
    ''' List-View Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Beschriftung des List-View für 'Verkaufs-Art - Auflistung' ein."), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_SalesType() As Text
        Get
            ' Text for the sales-type list view. Its two column headers are the lsv_clm_ String
            ' properties below.
            Return _lsv_SalesType
        End Get
        Set(value As Text)
            _lsv_SalesType = value
        End Set
    End Property
    Private _lsv_SalesType As Text

    ''' <summary>
    ''' Radio Boxen
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Verkaufs-Art - Art - Normalverkauf' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_SalesType_Character_Normal() As Text
        Get
            ' Radio-button caption for the normal-sale option. It is one of the two rad_ options
            ' declared for the sales-type kind.
            Return _rad_SalesType_Character_Normal
        End Get
        Set(value As Text)
            _rad_SalesType_Character_Normal = value
        End Set
    End Property
    Private _rad_SalesType_Character_Normal As Text

    ''' <summary>
    ''' Radio Boxen
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Verkaufs-Art - Art - Muster' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_SalesType_Character_Model() As Text
        Get
            ' Radio-button caption for the sample (Muster) option. It is stored independently of
            ' the normal-sale caption.
            Return _rad_SalesType_Character_Model
        End Get
        Set(value As Text)
            _rad_SalesType_Character_Model = value
        End Set
    End Property
    Private _rad_SalesType_Character_Model As Text

    ''' <summary>
    ''' List-View-Columns Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufs-Art - Matchcode' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_SalesType_Matchcode() As String
        Get
            ' Column header for the matchcode column of the sales-type list.
            Return _lsv_clm_SalesType_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_SalesType_Matchcode = value
        End Set
    End Property
    Private _lsv_clm_SalesType_Matchcode As String

    ''' <summary>
    ''' List-View-Columns Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufs-Art - Art' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_SalesType_Character() As String
        Get
            ' Column header for the kind column. The row text for each kind comes from the two
            ' lsv_itm_ properties below.
            Return _lsv_clm_SalesType_Character
        End Get
        Set(value As String)
            _lsv_clm_SalesType_Character = value
        End Set
    End Property
    Private _lsv_clm_SalesType_Character As String

    ''' <summary>
    ''' List-View-Items Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung des List-View-Items für 'Verkaufs-Art - Art - Normalverkauf' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_itm_SalesType_Character_Commission() As String
        Get
            ' Despite the word Commission in its name, the Description ties this item to the
            ' 'Normalverkauf' option, the same option as rad_SalesType_Character_Normal. The radio
            ' caption and the list text for that option are therefore set through two differently
            ' named properties.
            Return _lsv_itm_SalesType_Character_Commission
        End Get
        Set(value As String)
            _lsv_itm_SalesType_Character_Commission = value
        End Set
    End Property
    Private _lsv_itm_SalesType_Character_Commission As String

    ''' <summary>
    ''' List-View-Items Beschriftung.
    ''' </summary>
    <Category("SalesType"), _
    Description("Hier geben Sie die Beschriftung des List-View-Items für 'Verkaufs-Art - Art - Muster' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_itm_SalesType_Character_Model() As String
        Get
            ' List item text for the Muster option. It matches rad_SalesType_Character_Model in
            ' the same way that the property above matches the normal-sale radio button.
            Return _lsv_itm_SalesType_Character_Model
        End Get
        Set(value As String)
            _lsv_itm_SalesType_Character_Model = value
        End Set
    End Property
    Private _lsv_itm_SalesType_Character_Model As String

    ''' <summary>
    ''' Meldungen.
    ''' </summary>
    <Category("SalesType"), _
     Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_SalesType_Delete() As String
        Get
            ' Delete message for sales types. As with the season messages, the #return# token is
            ' returned literally.
            Return _msg_SalesType_Delete
        End Get
        Set(value As String)
            _msg_SalesType_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the sales-type delete message. It starts as Nothing.
    ''' </summary>
    Private _msg_SalesType_Delete As String

#End Region

End Class
