Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Article - Inventory"

    ''' <summary>
    ''' This class only holds texts. Each property overrides a LanguageOptions member and sits on a
    ''' private backing field with no checks, so any value is accepted and returned unchanged,
    ''' including Nothing or an empty string. A String field that was never assigned reads back as
    ''' Nothing.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleDescription1 As String
    ''' <summary>
    ''' The attribute list belongs to the property below it, not to the field above. A property grid
    ''' groups entries by an exact match of the CategoryAttribute string, so a misspelt category
    ''' puts the entry in a group of its own. DesignerSerializationVisibility.Content tells designer
    ''' serialization to write out the value's contents instead of replacing the property's
    ''' reference.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 1' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleDescription1() As String
        Get
            ' The getter returns the field as it is. No fallback text is supplied here when
            ' nothing was loaded, so callers see Nothing for an unset caption.
            Return _lsv_clm_Article_Inventory_ArticleDescription1
        End Get
        Set(Value As String)
            ' The setter stores the given reference with no trimming, validation or change event.
            ' An open editor shows the new text only when it reads the property again.
            _lsv_clm_Article_Inventory_ArticleDescription1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Each of the five description columns (1 to 5) has its own field. Setting caption 2 leaves
    ''' captions 1, 3, 4 and 5 untouched, because no shared array or index lies behind them. A sixth
    ''' description column would need its own field, its own property and a matching LanguageOptions
    ''' member.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleDescription2 As String
    ''' <summary>
    ''' A property grid or TypeDescriptor reads the category and description strings through
    ''' reflection; this class never reads them. The German description is the help text an editor
    ''' sees, even though the value being edited is an English caption.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 2' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleDescription2() As String
        Get
            ' A call made through a LanguageOptions reference dispatches here at run time because
            ' the property overrides. That call returns this field, not anything from a base
            ' implementation.
            Return _lsv_clm_Article_Inventory_ArticleDescription2
        End Get
        Set(Value As String)
            ' Assigning the same text twice has no further effect, since the field simply holds
            ' the last value written. There is no locking, so when two writers assign
            ' concurrently, the field keeps whichever assignment ran last.
            _lsv_clm_Article_Inventory_ArticleDescription2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Until something assigns it, this field reads back as Nothing. With VB's = operator, Nothing
    ''' compares equal to "", so a test such as caption = "" cannot tell an unset caption from a
    ''' blank one. IsNothing(caption) can tell them apart.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleDescription3 As String
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 3' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleDescription3() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleDescription3
        End Get
        Set(Value As String)
            ' The setter also accepts Nothing. Assigning Nothing puts the caption back into the
            ' same state as a field that was never assigned.
            _lsv_clm_Article_Inventory_ArticleDescription3 = Value
        End Set
    End Property

    Private _lsv_clm_Article_Inventory_ArticleDescription4 As String
    ''' <summary>
    ''' By default a property grid lists the entries inside a category alphabetically, not in
    ''' declaration order. Description 1 to 5 appear in that order only because their names sort
    ''' that way. A property ending in Description10 would sort between Description1 and
    ''' Description2.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 4' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleDescription4() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleDescription4
        End Get
        Set(Value As String)
            ' Storing and returning the caption are independent steps. Nothing recomputes or
            ' reformats the text between the setter and the getter.
            _lsv_clm_Article_Inventory_ArticleDescription4 = Value
        End Set
    End Property

    Private _lsv_clm_Article_Inventory_ArticleDescription5 As String
    ''' <summary>
    ''' The German description text is stored as metadata on the property and is never returned by
    ''' the getter. Editing it changes only the help text shown in the editor, not the caption that
    ''' callers receive.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Beschreibung 5' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleDescription5() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleDescription5
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleDescription5 = Value
        End Set
    End Property

    ''' <summary>
    ''' The property name must stay identical to the LanguageOptions member, because Overrides binds
    ''' by name. Renaming one side alone stops the class from compiling.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleNumber As String
    ''' <summary>
    ''' The quoted part of the description, 'Artikel-Inventureingabe - Artikel-Nummer', only tells
    ''' the editor which column is meant. The caption itself comes solely from the backing field.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Nummer' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleNumber() As String
        Get
            ' The caption that callers get is whatever was last stored. For example, after the
            ' setter receives "Item no.", this getter returns "Item no." exactly, with no colon,
            ' padding or change of case added.
            Return _lsv_clm_Article_Inventory_ArticleNumber
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' This caption and the article number caption are separate fields. The supplier's number
    ''' column can therefore have its own heading, for example "Supplier item no.", without changing
    ''' the heading of the own-number column.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleNumberDistributor As String
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Nummer des Lieferanten' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleNumberDistributor() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleNumberDistributor
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleNumberDistributor = Value
        End Set
    End Property

    Private _lsv_clm_Article_Inventory_ArticleCode As String
    ''' <summary>
    ''' The description of this code column follows the same 'Artikel-Inventureingabe - ...' pattern
    ''' as its neighbours. Only the category string decides the grid group, and the description text
    ''' has no part in that.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel-Code' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleCode() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleCode
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleCode = Value
        End Set
    End Property

    ''' <summary>
    ''' The previous stock, counted stock and difference columns each have their own caption
    ''' property. Each heading can therefore be worded on its own without affecting the other two.
    ''' </summary>
    Private _lsv_clm_Article_Inventory_ArticleActualStockOld As String
    ''' <summary>
    ''' The description marks this column as the stock recorded so far ('IST-Bestand bisher'), while
    ''' the next property covers the counted stock. Both share one category, so they appear under
    ''' the same heading in the grid.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel IST-Bestand bisher' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleActualStockOld() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleActualStockOld
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleActualStockOld = Value
        End Set
    End Property

    Private _lsv_clm_Article_Inventory_ArticleActualStockNew As String
    ''' <summary>
    ''' Here is how the three headings relate. A previous stock of 12 and a counted stock of 10
    ''' would appear under the heading above and this one, and their difference under the next
    ''' heading. This class stores only those three headings and calculates none of the numbers.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel - gezählter Bestand' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleActualStockNew() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleActualStockNew
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleActualStockNew = Value
        End Set
    End Property

    Private _lsv_clm_Article_Inventory_ArticleStockDifference As String
    ''' <summary>
    ''' No stock figure ever passes through this property; it holds only the heading text. A longer
    ''' wording therefore changes nothing numeric.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Inventureingabe - Artikel - Differenzbestand' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_Inventory_ArticleStockDifference() As String
        Get
            Return _lsv_clm_Article_Inventory_ArticleStockDifference
        End Get
        Set(Value As String)
            _lsv_clm_Article_Inventory_ArticleStockDifference = Value
        End Set
    End Property

    ''' <summary>
    ''' Every #return# token in the message is kept as typed. For example, "Article already
    ''' counted.#return#Count again?" is read back as all 44 characters, token included.
    ''' </summary>
    Private _msg_Article_Inventory_DoubleArticle As String
    ''' <summary>
    ''' Joining vbNewLine into the description is allowed inside an attribute only because both
    ''' parts are constants; a non-constant value here would not compile. The setter keeps #return#
    ''' as literal text, and nothing in this class turns it into a line break.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Artikel - Doppelte Artikelerfassung' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Inventory_DoubleArticle() As String
        Get
            ' The getter performs no replacement. A caller that displays this value directly will
            ' show the literal #return# text.
            Return _msg_Article_Inventory_DoubleArticle
        End Get
        Set(Value As String)
            _msg_Article_Inventory_DoubleArticle = Value
        End Set
    End Property

    ''' <summary>
    ''' The description places this message on the import path of the inventory entry. Like the
    ''' other msg_ fields, it stays Nothing until something assigns it.
    ''' </summary>
    Private _msg_Article_Inventory_ConnectingMobileDevice As String
    ''' <summary>
    ''' Like every msg_ property, this is a plain String. Any placeholder tokens in it are stored as
    ''' typed, not processed here.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Nachricht um Verbindung zu mobilen Gerät herzustellen' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Inventory_ConnectingMobileDevice() As String
        Get
            Return _msg_Article_Inventory_ConnectingMobileDevice
        End Get
        Set(Value As String)
            _msg_Article_Inventory_ConnectingMobileDevice = Value
        End Set
    End Property

    ''' <summary>
    ''' The connect prompt above and this message are two separate fields. Each can be worded on its
    ''' own, and neither one falls back to the other when it is empty or Nothing.
    ''' </summary>
    Private _msg_Article_Inventory_NoMobileCenterInstalled As String
    ''' <summary>
    ''' The vbNewLine splits the editor's help text into the purpose of the message and the #return#
    ''' hint. It affects only that help text, never the stored message.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Nachricht das kein Mobile-Center installiert wurde' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Inventory_NoMobileCenterInstalled() As String
        Get
            Return _msg_Article_Inventory_NoMobileCenterInstalled
        End Get
        Set(Value As String)
            _msg_Article_Inventory_NoMobileCenterInstalled = Value
        End Set
    End Property

    ''' <summary>
    ''' The description ties this field to setting all uncounted articles to 0, but the field holds
    ''' only the wording. Assigning or reading it changes no stock value.
    ''' </summary>
    Private _msg_Article_Inventory_SetArticle0 As String
    ''' <summary>
    ''' The stored message is kept exactly as entered. Line breaks are marked only through the
    ''' #return# token named in the description.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Bearbeitung - alle nicht gezählten Artikel auf 0 setzen' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Inventory_SetArticle0() As String
        Get
            Return _msg_Article_Inventory_SetArticle0
        End Get
        Set(Value As String)
            _msg_Article_Inventory_SetArticle0 = Value
        End Set
    End Property

    Private _msg_Article_Inventory_ExcelImportInfo As String
    ''' <summary>
    ''' The import named in the member name and the description has no code here. The property
    ''' stores a String and nothing else.
    ''' </summary>
    <CategoryAttribute("Article_Inventory"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Import - Excel - Info' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Inventory_ExcelImportInfo() As String
        Get
            Return _msg_Article_Inventory_ExcelImportInfo
        End Get
        Set(Value As String)
            ' A long info text with several lines is kept as one String, with #return# markers
            ' between its lines. Nothing here shortens or splits it.
            _msg_Article_Inventory_ExcelImportInfo = Value
        End Set
    End Property

#End Region

#Region "Article - Longtext"

    ''' <summary>
    ''' Buttons use Language.TextType, labels and text boxes use Language.Text, and list columns,
    ''' messages and menu entries use plain String. With Overrides, each type has to match its
    ''' LanguageOptions declaration, so changing a type here needs the same change there.
    ''' </summary>
    Private _btn_Article_Longtext As Language.TextType
    ''' <summary>
    ''' The Article_Longtext category opens a new group in the grid. The button caption uses the
    ''' same category string as the long text labels and messages, so it is listed together with
    ''' them.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Langtext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Longtext() As Language.TextType
        Get
            ' No conversion to or from String happens here. The Language.TextType value goes out
            ' exactly as the setter received it.
            Return _btn_Article_Longtext
        End Get
        Set(Value As Language.TextType)
            _btn_Article_Longtext = Value
        End Set
    End Property

    ''' <summary>
    ''' No instance is created for this field here. It holds whatever value is assigned through the
    ''' setter until then.
    ''' </summary>
    Private _lbl_Article_Longtext_Headline As Language.Text
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Longtext_Headline() As Language.Text
        Get
            ' No instance is created here, so a read before any assignment returns the field's
            ' default value. That default is Nothing if Language.Text is a class, or a default
            ' instance if it is a structure.
            Return _lbl_Article_Longtext_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_Longtext_Headline = Value
        End Set
    End Property

    Private _lbl_Article_LongtextRegister_Headline As Language.Text
    ''' <summary>
    ''' There are two headline properties for long texts. The description calls this one the
    ''' headline of the listing ('Auflistung') and the previous one the plain headline, so the two
    ''' can carry different wording.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_LongtextRegister_Headline() As Language.Text
        Get
            Return _lbl_Article_LongtextRegister_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_LongtextRegister_Headline = Value
        End Set
    End Property

    Private _lbl_Article_Longtext As Language.Text
    ''' <summary>
    ''' The label and the text box for the long text (the next property) are separate members of the
    ''' same type. Their texts are therefore set independently.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_Longtext() As Language.Text
        Get
            Return _lbl_Article_Longtext
        End Get
        Set(Value As Language.Text)
            _lbl_Article_Longtext = Value
        End Set
    End Property

    Private _txt_Article_Longtext As Language.Text
    ''' <summary>
    ''' Although it belongs to a text box, this member uses the same Language.Text type as the
    ''' labels. The Overrides rule fixes that type, so it cannot be narrowed to String in this class
    ''' alone.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Langtext' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_Longtext() As Language.Text
        Get
            Return _txt_Article_Longtext
        End Get
        Set(Value As Language.Text)
            _txt_Article_Longtext = Value
        End Set
    End Property

    Private _msg_Article_Longtext_Delete As String
    ''' <summary>
    ''' The description calls this a question ('Frage') rather than a message. The property is still
    ''' a plain String and carries no answer choices of its own.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Frage für 'Artikel - Langtext - Löschen der Langtext' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Longtext_Delete() As String
        Get
            Return _msg_Article_Longtext_Delete
        End Get
        Set(Value As String)
            _msg_Article_Longtext_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' With three tokens allowed, a text such as "Deleted on #Zeit# by #Benutzer#.#return#Reload?"
    ''' is kept exactly as written. The getter returns the markers in the same order and spelling.
    ''' </summary>
    Private _msg_Article_Longtext_Killed As String
    ''' <summary>
    ''' The description names #Zeit# and #Benutzer# as placeholders. They are German words even in
    ''' this English class, and the setter stores them literally. Keep them untranslated and spelled
    ''' exactly as listed.
    ''' </summary>
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Langtext - Bereits Gelöscht' ein." + vbNewLine + "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Longtext_Killed() As String
        Get
            Return _msg_Article_Longtext_Killed
        End Get
        Set(Value As String)
            ' Nothing here checks that a translated text still contains #Zeit# or #Benutzer#. A
            ' text without them is stored just the same.
            _msg_Article_Longtext_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' This message covers a duplicate long text record and is separate from the inventory
    ''' duplicate-article message. The two can therefore differ even though both are about doubles.
    ''' </summary>
    Private _msg_Article_Longtext_DoubleRecord As String
    <CategoryAttribute("Article_Longtext"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Langtext - Doppelter Langtext' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Longtext_DoubleRecord() As String
        Get
            Return _msg_Article_Longtext_DoubleRecord
        End Get
        Set(Value As String)
            _msg_Article_Longtext_DoubleRecord = Value
        End Set
    End Property

#End Region

#Region "Article - MaterialGroup"

    ''' <summary>
    ''' This property starts the Article_MaterialGroup category. All properties below that share
    ''' this exact category string appear together in the grid.
    ''' </summary>
    Private _btn_Article_MaterialGroup As Language.TextType
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Warengruppe' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_MaterialGroup() As Language.TextType
        Get
            Return _btn_Article_MaterialGroup
        End Get
        Set(Value As Language.TextType)
            _btn_Article_MaterialGroup = Value
        End Set
    End Property

    Private _lbl_Article_MaterialGroup_Headline As Language.Text
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_MaterialGroup_Headline() As Language.Text
        Get
            Return _lbl_Article_MaterialGroup_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_MaterialGroup_Headline = Value
        End Set
    End Property

    Private _lbl_Article_MaterialGroup_Headline_Register As Language.Text
    ''' <summary>
    ''' This property and the previous headline carry the same description text. In the grid, only
    ''' their property names tell the two apart.
    ''' </summary>
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_MaterialGroup_Headline_Register() As Language.Text
        Get
            Return _lbl_Article_MaterialGroup_Headline_Register
        End Get
        Set(Value As Language.Text)
            _lbl_Article_MaterialGroup_Headline_Register = Value
        End Set
    End Property

    Private _lbl_Article_MaterialGroup_NoMaterialGroup_Info As Language.Text
    ''' <summary>
    ''' The description ties this label to the case where no material groups exist. The property
    ''' holds only the wording and makes no check for groups itself.
    ''' </summary>
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Info - keine Warengruppen angelegt' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_MaterialGroup_NoMaterialGroup_Info() As Language.Text
        Get
            Return _lbl_Article_MaterialGroup_NoMaterialGroup_Info
        End Get
        Set(Value As Language.Text)
            _lbl_Article_MaterialGroup_NoMaterialGroup_Info = Value
        End Set
    End Property

    Private _lbl_Article_MaterialGroup_MaterialGroupSelection_Headline As Language.Text
    ''' <summary>
    ''' The names are nearly identical. The description of ...MaterialGroupSelection_Headline refers
    ''' to the groups that are available, and that of ...MaterialGroupSelect_Headline (next) to the
    ''' groups already chosen. Overriding binds by exact name, so to exchange the two headings you
    ''' swap the assigned texts, not the property names.
    ''' </summary>
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Zur Verfügung stehende Warengruppen - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_MaterialGroup_MaterialGroupSelection_Headline() As Language.Text
        Get
            Return _lbl_Article_MaterialGroup_MaterialGroupSelection_Headline
        End Get
        Set(Value As Language.Text)
      _lbl_Article_MaterialGroup_MaterialGroupSelection_Headline = Value
        End Set
    End Property

    Private _lbl_Article_MaterialGroup_MaterialGroupSelect_Headline As Language.Text
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Bereits ausgewählte Warengruppen - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_MaterialGroup_MaterialGroupSelect_Headline() As Language.Text
        Get
            Return _lbl_Article_MaterialGroup_MaterialGroupSelect_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_MaterialGroup_MaterialGroupSelect_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' A context menu caption is a plain String here, unlike the Language.Text labels. It carries
    ''' only the text itself.
    ''' </summary>
    Private _cmnu_Article_MaterialGroup_Delete As String
    ''' <summary>
    ''' The description names this the remove ('Entfernen') entry of a context menu. Only the
    ''' caption String is stored; this property attaches no shortcut key or image.
    ''' </summary>
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - Warengruppe - Entfernen' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property cmnu_Article_MaterialGroup_Delete() As String
        Get
            Return _cmnu_Article_MaterialGroup_Delete
        End Get
        Set(Value As String)
            _cmnu_Article_MaterialGroup_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' The list view column captions in this region are plain Strings. An empty value leaves the
    ''' column heading blank, because nothing here substitutes a default.
    ''' </summary>
    Private _lsv_clm_Article_MaterialGroup_Number As String
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Nummer' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_MaterialGroup_Number() As String
        Get
            ' A list column heading set to "" is deliberately blank, while Nothing means it was
            ' never set. The getter returns whichever of the two was given, exactly as given.
            Return _lsv_clm_Article_MaterialGroup_Number
        End Get
        Set(Value As String)
            _lsv_clm_Article_MaterialGroup_Number = Value
        End Set
    End Property

    Private _lsv_clm_Article_MaterialGroup_MatchCode As String
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - MatchCode' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_MaterialGroup_MatchCode() As String
        Get
            Return _lsv_clm_Article_MaterialGroup_MatchCode
        End Get
        Set(Value As String)
            _lsv_clm_Article_MaterialGroup_MatchCode = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike Number and MatchCode, this name has no underscore after MaterialGroup. It must still
    ''' match the LanguageOptions member exactly, so keep it spelled as it is.
    ''' </summary>
    Private _lsv_clm_Article_MaterialGroupHierarchy As String
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Hierarchie' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_MaterialGroupHierarchy() As String
        Get
            Return _lsv_clm_Article_MaterialGroupHierarchy
        End Get
        Set(Value As String)
            _lsv_clm_Article_MaterialGroupHierarchy = Value
        End Set
    End Property

    Private _lsv_clm_Article_MaterialGroupShop As String
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Shop' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_MaterialGroupShop() As String
        Get
            Return _lsv_clm_Article_MaterialGroupShop
        End Get
        Set(Value As String)
            _lsv_clm_Article_MaterialGroupShop = Value
        End Set
    End Property

    ''' <summary>
    ''' Shop and ShopShow are two columns, each with its own caption. The ShopShow description
    ''' refers to the shop display ('Shop-Anzeige'), so the two headings can be worded apart.
    ''' </summary>
    Private _lsv_clm_Article_MaterialGroupShopShow As String
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Shop-Anzeige' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_MaterialGroupShopShow() As String
        Get
            Return _lsv_clm_Article_MaterialGroupShopShow
        End Get
        Set(Value As String)
            _lsv_clm_Article_MaterialGroupShopShow = Value
        End Set
    End Property

    Private _msg_Article_MaterialGroup_Delete As String
    ''' <summary>
    ''' As with the long text deletion question, only the #return# token is listed for this message.
    ''' No record placeholders are named for it.
    ''' </summary>
    <CategoryAttribute("Article_MaterialGroup"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Warengruppe - Löschen' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_MaterialGroup_Delete() As String
        Get
            Return _msg_Article_MaterialGroup_Delete
        End Get
        Set(Value As String)
            _msg_Article_MaterialGroup_Delete = Value
        End Set
    End Property

#End Region

#Region "Article - OfferingText"

    ''' <summary>
    ''' The OfferingText region repeats the Longtext layout member for member: a button, two
    ''' headlines, a label, a text box and three messages. Each one has its own Article_OfferingText
    ''' category and its own field, so editing one region never changes the other.
    ''' </summary>
    Private _btn_Article_OfferingText As Language.TextType
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Angebot-Text' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_OfferingText() As Language.TextType
        Get
            Return _btn_Article_OfferingText
        End Get
        Set(Value As Language.TextType)
            _btn_Article_OfferingText = Value
        End Set
    End Property

    Private _lbl_Article_OfferingText_Headline As Language.Text
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Angebot-Text - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_OfferingText_Headline() As Language.Text
        Get
            Return _lbl_Article_OfferingText_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_OfferingText_Headline = Value
        End Set
    End Property

    Private _lbl_Article_OfferingTextRegister_Headline As Language.Text
    ''' <summary>
    ''' The getter and setter work like the other headline properties. The text the editor sees in
    ''' the description is separate from the heading value stored here.
    ''' </summary>
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Katalogbeschreibung - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_OfferingTextRegister_Headline() As Language.Text
        Get
            Return _lbl_Article_OfferingTextRegister_Headline
        End Get
        Set(Value As Language.Text)
            _lbl_Article_OfferingTextRegister_Headline = Value
        End Set
    End Property

    Private _lbl_Article_OfferingText As Language.Text
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Angebot-Text' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_OfferingText() As Language.Text
        Get
            Return _lbl_Article_OfferingText
        End Get
        Set(Value As Language.Text)
            _lbl_Article_OfferingText = Value
        End Set
    End Property

    Private _txt_Article_OfferingText As Language.Text
    ''' <summary>
    ''' As with the long text box, this text box caption is a Language.Text that is only stored and
    ''' returned. It does not limit or check what the text box itself later contains.
    ''' </summary>
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Angebot-Text' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_OfferingText() As Language.Text
        Get
            Return _txt_Article_OfferingText
        End Get
        Set(Value As Language.Text)
            _txt_Article_OfferingText = Value
        End Set
    End Property

    Private _msg_Article_OfferingText_Delete As String
    ''' <summary>
    ''' This description again calls the text a question. The stored String is returned unchanged,
    ''' so punctuation such as a closing question mark is exactly what the setter received.
    ''' </summary>
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Frage für 'Artikel - Angebot-Text - Löschen der Angebot-Text' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_OfferingText_Delete() As String
        Get
            Return _msg_Article_OfferingText_Delete
        End Get
        Set(Value As String)
            _msg_Article_OfferingText_Delete = Value
        End Set
    End Property

    Private _msg_Article_OfferingText_Killed As String
    ''' <summary>
    ''' The same #Zeit# and #Benutzer# placeholders apply here as for the long text deletion
    ''' message. Keep both tokens intact when rewording.
    ''' </summary>
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel -  Angebot-Text - Bereits Gelöscht' ein." + vbNewLine + "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_OfferingText_Killed() As String
        Get
            Return _msg_Article_OfferingText_Killed
        End Get
        Set(Value As String)
            ' The setter stores the text with both tokens as typed. Reading it back gives #Zeit#
            ' and #Benutzer# unchanged, wherever they were placed in the message.
            _msg_Article_OfferingText_Killed = Value
        End Set
    End Property

    Private _msg_Article_OfferingText_DoubleRecord As String
    <CategoryAttribute("Article_OfferingText"), DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel -  Angebot-Text -  Angebot-Text Langtext' ein." + vbNewLine + "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_OfferingText_DoubleRecord() As String
        Get
            ' The duplicate-record text is returned unchanged. Its description lists only
            ' #return#, so no record details are named as part of this message.
            Return _msg_Article_OfferingText_DoubleRecord
        End Get
        Set(Value As String)
            _msg_Article_OfferingText_DoubleRecord = Value
        End Set
    End Property

#End Region

#Region "Article - Paper"

    ''' <summary>
    ''' This region holds only the button caption, stored like the other TextType buttons with no
    ''' default.
    ''' </summary>
    Private _btn_Article_Paper As Language.TextType
    ''' <summary>
    ''' Article_Paper has a single entry, so the grid shows a group of its own that contains only
    ''' this button caption.
    ''' </summary>
    <CategoryAttribute("Article_Paper"), DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Artikel-Dokumente' ein."), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_Paper() As Language.TextType
        Get
            Return _btn_Article_Paper
        End Get
        Set(Value As Language.TextType)
            ' As with every setter in this class, the assignment is the only effect. No other
            ' property changes along with it.
            _btn_Article_Paper = Value
        End Set
    End Property

#End Region

End Class
