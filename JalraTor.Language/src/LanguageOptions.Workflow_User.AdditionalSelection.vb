Partial Public Class LanguageOptions

    Implements iLanguage_KanBan




#Region "Default Const"

#Region "Workflow User"

    ''' <summary>
    ''' Backing field for the address-search caption. It has no initializer here, so it stays
    ''' Nothing until a Text instance is assigned.
    ''' </summary>
    Private _lbl_Workflow_User_Default_SearchAdjust_Main As Text
    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the Windows Forms designer write code for
    ''' the members of the Text object that the getter returns, instead of assigning a new
    ''' object. An instance therefore has to be in the backing field before that generated code
    ''' runs.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Adress-Suche' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_Main() As Text
        Get
            ' Returns the stored value with no fallback, so callers get Nothing when nothing
            ' was assigned and must check for it before reading the caption.
            Return _lbl_Workflow_User_Default_SearchAdjust_Main
        End Get

        Set(value As Text)
            ' Assigning replaces the whole Text object, and the values the designer wrote into
            ' the previous instance are not copied across. No event is raised, so a control
            ' already showing the old caption keeps it until it reads the property again.
            _lbl_Workflow_User_Default_SearchAdjust_Main = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the article-search caption. Each LanguageOptions instance holds its own
    ''' value, because the field is not Shared, so two option sets can carry different article
    ''' captions.
    ''' </summary>
    Private _lbl_Workflow_User_Default_SearchAdjust_Article As Text
    ''' <summary>
    ''' The property is Overridable, so a derived class can return different text from what the
    ''' backing field holds. Code that reads the field directly skips such overrides, so read
    ''' through the property.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Artikel-Suche' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_Article() As Text
        Get
            ' Hands back the stored instance unchanged. Designer code written for a
            ' Content-serialized property sets members on whatever this getter returns, so an
            ' override that built a new Text on every call would send those assignments to objects
            ' that are then discarded.
            Return _lbl_Workflow_User_Default_SearchAdjust_Article
        End Get

        Set(value As Text)
            ' Stores the reference as given, with no Nothing check. Assigning Nothing here makes
            ' every later read of the article caption return Nothing.
            _lbl_Workflow_User_Default_SearchAdjust_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Field for the document-search caption. Each search kind has its own Text field, so setting
    ''' this one leaves the address, article and position captions as they were.
    ''' </summary>
    Private _lbl_Workflow_User_Default_SearchAdjust_Document As Text
    ''' <summary>
    ''' The German Description string is what the property grid shows in its help pane when this
    ''' entry is selected. No DisplayName attribute is present, so the grid lists the entry under
    ''' the property name itself.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Beleg-Suche' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_Document() As Text
        Get
            ' Reads straight from the field with no caching, so a value put in by the setter shows
            ' up on the very next read.
            Return _lbl_Workflow_User_Default_SearchAdjust_Document
        End Get

        Set(value As Text)
            ' Replacing the document caption does not touch the document position caption, even
            ' though both descriptions concern document searches.
            _lbl_Workflow_User_Default_SearchAdjust_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Document and document position searches have separate captions, so each can be worded on
    ''' its own.
    ''' </summary>
    Private _lbl_Workflow_User_Default_SearchAdjust_DocumentPosition As Text
    ''' <summary>
    ''' The field name is the property name with a leading underscore. Renaming the property leaves
    ''' the field as it is, and designer-generated assignments that name the property stop compiling
    ''' until they are updated too.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Belegposition-Suche' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_DocumentPosition() As Text
        Get
            ' No lazy creation happens in the getter. If a caller reads this property before
            ' anything was assigned, any member access on the result fails with a
            ' NullReferenceException.
            Return _lbl_Workflow_User_Default_SearchAdjust_DocumentPosition
        End Get

        Set(value As Text)
            ' Nothing is validated here, so Nothing is accepted, and later readers then see no
            ' position caption.
            _lbl_Workflow_User_Default_SearchAdjust_DocumentPosition = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the caption for the option that sets how many characters start a search, not the
    ''' count itself.
    ''' </summary>
    Private _lbl_Workflow_User_Default_SearchAdjust_NumberOfCharacters As Text
    ''' <summary>
    ''' Apart from the Description text, the attribute list matches the other search captions. A new
    ''' search caption can therefore be added by copying one block and changing only the names and
    ''' the Description.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Suche beginngn nach X Zeichen' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_SearchAdjust_NumberOfCharacters() As Text
        Get
            ' Returns the caption object for the character-count option. Its type is Text, like
            ' the other search captions, not a number.
            Return _lbl_Workflow_User_Default_SearchAdjust_NumberOfCharacters
        End Get

        Set(value As Text)
            ' Assigning here changes only the label content. No event or recalculation links the
            ' caption to the number of characters that actually starts a search.
            _lbl_Workflow_User_Default_SearchAdjust_NumberOfCharacters = value
        End Set
    End Property

    ''' <summary>
    ''' Text-typed like the search captions, so the same Content serialization rule applies: the
    ''' designer fills the existing instance and does not create one.
    ''' </summary>
    Private _lbl_Workflow_User_Default_InActiveRecordsHide As Text
    ''' <summary>
    ''' Unlike the String captions in the Variablen-Memory region, this entry carries the Content
    ''' visibility attribute, because its type is Text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Verhalten - Sucheinstellung - Belegposition-Suche' ein.")>
    Public Overridable Property lbl_Workflow_User_Default_InActiveRecordsHide() As Text
        Get
            ' If a derived class overrides this property, this line is not reached, and the field
            ' can then keep a value that callers never see.
            Return _lbl_Workflow_User_Default_InActiveRecordsHide
        End Get

        Set(value As Text)
            ' Like every setter in this file, it writes only its own field, so setting the
            ' hide-inactive caption has no effect on any search caption.
            _lbl_Workflow_User_Default_InActiveRecordsHide = value
        End Set
    End Property

#End Region

#End Region


#Region "Variablen-Memory Const"

#Region "Workflow User"

    ''' <summary>
    ''' This is a plain String caption. With no DesignerSerializationVisibility attribute the
    ''' default Visible applies, so the designer stores the string value itself, unlike the
    ''' Text-typed entries in the Default Const region.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelection_1Normal_Private As String
    ''' <summary>
    ''' The Category text must match "Workflow_User" exactly for this entry to appear in the
    ''' same property grid group as the others. Any other spelling creates a separate group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Nachselektion-Abfrage' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelection_1Normal() As String
        Get
            ' May return Nothing or an empty string, since nothing here substitutes a default
            ' caption.
            Return Label_WorkflowUserAdditionalSelection_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the value unchecked: Nothing, empty and duplicate texts are all accepted.
            ' No change notification follows, so labels that were filled earlier are not
            ' updated.
            Label_WorkflowUserAdditionalSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The _3ToolTipNormal suffix marks the tooltip text for the caption with the same base
    ''' name and the _1Normal suffix. When renaming, keep both names in step, because only the
    ''' shared base name ties them together.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelection_3ToolTipNormal_Private As String
    ''' <summary>
    ''' The Description tells this tooltip entry apart from its caption partner only by the words
    ''' 'ToolTip Beschriftung'. Both quote the same feature name, which is how the pair can be found
    ''' together in the grid's help pane.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Nachselektion-Abfrage' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelection_3ToolTipNormal() As String
        Get
            ' Passes the tooltip text through unchanged, including Nothing or an empty string.
            Return Label_WorkflowUserAdditionalSelection_3ToolTipNormal_Private
        End Get

        Set(value As String)
            ' Stores the tooltip text as given. .NET strings are immutable, so later changes to
            ' the caller's variable cannot change what was stored.
            Label_WorkflowUserAdditionalSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the follow-up query filter on master record lists. Each list type (main,
    ''' article, address, contact person) has its own caption and tooltip pair, and changing one
    ''' does not affect the others.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportMain_1Normal_Private As String
    ''' <summary>
    ''' The quoted feature name in this Description, 'Abfrage-Nachselektion bei Stammsatzlisten',
    ''' appears again in the matching tooltip entry two properties further down.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Stammsatzlisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportMain_1Normal() As String
        Get
            ' The getter does no trimming or conversion, so a caption with leading spaces or an
            ' embedded line break is returned exactly as it was stored.
            Return Label_WorkflowUserAdditionalSelectionReportMain_1Normal_Private
        End Get

        Set(value As String)
            ' Setting the main-list caption does not carry over to the article, address or contact
            ' person list captions, because each has its own field.
            Label_WorkflowUserAdditionalSelectionReportMain_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the main master-record list. In a grid sorted alphabetically, the _1Normal
    ''' caption appears just before this entry, because '1' sorts before '3' at the first character
    ''' where the two names differ.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal_Private As String
    ''' <summary>
    ''' Neither accessor is restricted and no ReadOnly attribute is set, so the property grid lets
    ''' this tooltip text be edited directly.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Stammsatzlisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal() As String
        Get
            ' Returns Nothing until a tooltip text has been assigned. Code that fills a control's
            ' tooltip from this value has to allow for that.
            Return Label_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal_Private
        End Get

        Set(value As String)
            ' Stores the new tooltip for main-list filters. The paired caption stays as it was.
            Label_WorkflowUserAdditionalSelectionReportMain_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for the article-list filter. In an alphabetically sorted grid the list types
    ''' come out as Address, Article, ContactPerson, then Main, not in the order they are declared
    ''' in this file.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportArticle_1Normal_Private As String
    ''' <summary>
    ''' The Category and Description attributes are plain string literals, so changing the wording
    ''' here changes only what the grid displays, not the property's name or its behaviour.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Artikellisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportArticle_1Normal() As String
        Get
            ' Passes the article-list caption through. The value is independent of the caption
            ' returned for the main list.
            Return Label_WorkflowUserAdditionalSelectionReportArticle_1Normal_Private
        End Get

        Set(value As String)
            ' Any string is accepted, including an empty one. An empty caption is stored as it is
            ' and is not replaced by a default.
            Label_WorkflowUserAdditionalSelectionReportArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip partner of the article-list caption. It is matched to its caption only by the shared
    ''' base name before the suffix.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Artikellisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal() As String
        Get
            ' Returns exactly what was last assigned to the article-list tooltip, or Nothing if
            ' nothing has been assigned yet.
            Return Label_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionReportArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for the address-list filter. It is kept apart from the address-search Text
    ''' caption in the Default Const region, which has a different type and a different name
    ''' pattern.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportAddress_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Adresslisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportAddress_1Normal() As String
        Get
            ' Returns a String, so it can be assigned straight to a text property of a control
            ' without going through a Text object.
            Return Label_WorkflowUserAdditionalSelectionReportAddress_1Normal_Private
        End Get

        Set(value As String)
            ' Overwrites the previous address-list caption. The old string is not kept anywhere in
            ' this class.
            Label_WorkflowUserAdditionalSelectionReportAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the address-list filter. Its base name matches the caption field exactly,
    ''' which keeps the pair next to each other in a sorted grid.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Adresslisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal() As String
        Get
            ' Gives back the address-list tooltip. Nothing is combined with or added to the
            ' caption text.
            Return Label_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionReportAddress_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for the contact person list filter, the fourth list type in this set and the
    ''' last one declared here.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportContactPerson_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Ansprechpartnerlisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportContactPerson_1Normal() As String
        Get
            ' Reads the contact person list caption. Because the property is Overridable, a
            ' derived class can supply different text without changing this field.
            Return Label_WorkflowUserAdditionalSelectionReportContactPerson_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the caption with no length or content limit. Any formatting is left to the
            ' code that displays it.
            Label_WorkflowUserAdditionalSelectionReportContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the contact person list filter. It pairs with the caption above by the
    ''' shared base name.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Ansprechpartnerlisten' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal() As String
        Get
            ' Returns the contact person list tooltip as stored, or Nothing if it was never
            ' assigned.
            Return Label_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionReportContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Mail merge captions come in an address variant and a contact person variant, with the
    ''' same _1Normal and _3ToolTipNormal pairing as the list filters.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal_Private As String
    ''' <summary>
    ''' Like every entry in this region, this caption is a String with the default designer
    ''' visibility, so the designer writes its value as a single assignment rather than as member
    ''' assignments.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Serienbriefe' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal() As String
        Get
            ' Returns the mail merge caption for addresses. It is separate from the contact person
            ' mail merge caption declared two properties below.
            Return Label_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the mail merge address caption. The newsletter address caption is a different
            ' field and keeps its own value.
            Label_WorkflowUserAdditionalSelectionTextProcessingAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the mail merge address caption, paired with it by the shared base name.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Serienbriefe' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal() As String
        Get
            ' Passes back the mail merge address tooltip unchanged.
            Return Label_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionTextProcessingAddress_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for mail merge to contact persons. The ContactPerson part of the name sets it
    ''' apart from the address variant above.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Serienbriefe an Ansprechpartner' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal() As String
        Get
            ' Reads the mail merge contact person caption straight from its field.
            Return Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for mail merge to contact persons.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Serienbriefe an Ansprechpartner' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal() As String
        Get
            ' Returns the stored tooltip, or Nothing when none has been assigned yet.
            Return Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionTextProcessingContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The newsletter captions mirror the mail merge pair: address and contact person, each
    ''' with a caption and a tooltip.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal_Private As String
    ''' <summary>
    ''' The Description for this newsletter caption has the same shape as the mail merge one, with
    ''' 'Newsletter' in place of 'Serienbriefe'. That shared shape is what keeps the group easy to
    ''' scan in the help pane.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Newsletter' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal() As String
        Get
            ' Returns the newsletter address caption. No check compares it with the mail merge
            ' address caption, so both may hold identical text.
            Return Label_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the newsletter address caption as given. Duplicate wording across entries is
            ' allowed.
            Label_WorkflowUserAdditionalSelectionNewsletterAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the newsletter address caption.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Newsletter' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal() As String
        Get
            ' Passes the newsletter address tooltip through unchanged.
            Return Label_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionNewsletterAddress_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for newsletters to contact persons. It sits alongside its address variant in
    ''' the same way as the mail merge pair.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Newsletter an Ansprechpartner' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal() As String
        Get
            ' Reads the newsletter contact person caption with no fallback to the address variant.
            Return Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for newsletters to contact persons.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Newsletter an Ansprechpartner' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal() As String
        Get
            ' Returns the stored tooltip text, or Nothing if it was never set.
            Return Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionNewsletterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The marking captions cover main address records and articles only, and each has its own
    ''' tooltip partner.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionMarkingMain_1Normal_Private As String
    ''' <summary>
    ''' The Description states that this marking caption is for master address records. The article
    ''' marking entry follows with its own Description.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Markierungen setzten für Stammsatz Adressen' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionMarkingMain_1Normal() As String
        Get
            ' Returns the marking caption for main address records as stored.
            Return Label_WorkflowUserAdditionalSelectionMarkingMain_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the marking caption. Only this field changes; the article marking caption
            ' keeps its value.
            Label_WorkflowUserAdditionalSelectionMarkingMain_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field paired with the main-record marking caption.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Markierungen setzten für Stammsatz Adressen' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal() As String
        Get
            ' Passes the marking tooltip through, including Nothing or an empty string.
            Return Label_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionMarkingMain_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for setting marks on articles, the second of the two marking entries.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionMarkingArticle_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abfrage-Nachselektion bei Markierungen setzten für Artikel' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionMarkingArticle_1Normal() As String
        Get
            ' Reads the article marking caption straight from its field.
            Return Label_WorkflowUserAdditionalSelectionMarkingArticle_1Normal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionMarkingArticle_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the article marking caption.
    ''' </summary>
    Private Label_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Abfrage-Nachselektion bei Markierungen setzten für Stammsatz Artikel' ein.")>
    Public Overridable Property Label_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal() As String
        Get
            ' Returns the article marking tooltip exactly as it was last stored.
            Return Label_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAdditionalSelectionMarkingArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the general field selection mode. Separate captions for text fields and
    ''' number fields follow the headline.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacter_1Normal_Private As String
    ''' <summary>
    ''' Caption for the general selection mode of fields. In this file it is declared before the
    ''' Text-typed headline, even though the headline's description calls it the heading of the
    ''' selection mode group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Selektion-Art der Felder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacter_1Normal() As String
        Get
            ' Returns the general selection mode caption. The text-field and number-field captions
            ' below are read through separate properties.
            Return Label_WorkflowUserSelectionCharacter_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the caption. The text-field and number-field selection captions are not
            ' derived from it and do not change with it.
            Label_WorkflowUserSelectionCharacter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the general selection mode caption.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacter_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Selektion-Art der Felder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacter_3ToolTipNormal() As String
        Get
            ' Returns the stored tooltip for the general selection mode.
            Return Label_WorkflowUserSelectionCharacter_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserSelectionCharacter_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the only Text-typed entry in the region. It is serialized by content like the
    ''' search captions, so an instance must be in place before the designer code sets its
    ''' members.
    ''' </summary>
    Private _lbl_Workflow_User_SelectionCharacter_Headline As Text
    ''' <summary>
    ''' This is the only attribute block in the Variablen-Memory region that includes
    ''' DesignerSerializationVisibility.Content. The String entries around it rely on the default
    ''' visibility instead.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Selektionsart - Überschrift' ein.")>
    Public Overridable Property lbl_Workflow_User_SelectionCharacter_Headline() As Text
        Get
            ' Returns the headline Text directly, or Nothing when no instance has been
            ' assigned.
            Return _lbl_Workflow_User_SelectionCharacter_Headline
        End Get

        Set(value As Text)
            ' Replacing the instance drops any values that designer code had set on the old
            ' one.
            _lbl_Workflow_User_SelectionCharacter_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' The text-field selection mode caption is kept apart from the number-field caption so the
    ''' two can be worded independently.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacterText_1Normal_Private As String
    ''' <summary>
    ''' Caption for the selection mode of text fields. It sits between the headline above and the
    ''' number-field caption below.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Selektion-Art der Textfelder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacterText_1Normal() As String
        Get
            ' Returns the text-field selection caption, unrelated to the value held by the
            ' number-field caption.
            Return Label_WorkflowUserSelectionCharacterText_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the text-field selection caption with no validation.
            Label_WorkflowUserSelectionCharacterText_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the text-field selection caption.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacterText_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Selektion-Art der Textfelder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacterText_3ToolTipNormal() As String
        Get
            ' Passes the text-field selection tooltip through unchanged.
            Return Label_WorkflowUserSelectionCharacterText_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserSelectionCharacterText_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for the selection mode of number fields, the counterpart of the text-field
    ''' entry above.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacterNumber_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Selektion-Art der Zahlenfelder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacterNumber_1Normal() As String
        Get
            ' Returns the number-field selection caption as stored.
            Return Label_WorkflowUserSelectionCharacterNumber_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the number-field caption. The text-field caption is unaffected.
            Label_WorkflowUserSelectionCharacterNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the number-field selection caption.
    ''' </summary>
    Private Label_WorkflowUserSelectionCharacterNumber_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Selektion-Art der Zahlenfelder' ein.")>
    Public Overridable Property Label_WorkflowUserSelectionCharacterNumber_3ToolTipNormal() As String
        Get
            ' Returns the number-field selection tooltip, or Nothing if none was set.
            Return Label_WorkflowUserSelectionCharacterNumber_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserSelectionCharacterNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Holds only the caption for the tooltip option. The property does not control whether
    ''' tooltips appear.
    ''' </summary>
    Private Label_WorkflowUserToolTipShow_1Normal_Private As String
    ''' <summary>
    ''' None of the properties here carries an Implements clause, so this caption, like the rest, is
    ''' a member of the class itself and not the implementation of a member of iLanguage_KanBan.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Tooltip anzeigen' ein.")>
    Public Overridable Property Label_WorkflowUserToolTipShow_1Normal() As String
        Get
            ' Returns the caption of the show-tooltip option. Reading it has no effect on whether
            ' any tooltip is displayed.
            Return Label_WorkflowUserToolTipShow_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the caption for the show-tooltip option only.
            Label_WorkflowUserToolTipShow_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field that describes the show-tooltip option itself.
    ''' </summary>
    Private Label_WorkflowUserToolTipShow_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Tooltip anzeigen' ein.")>
    Public Overridable Property Label_WorkflowUserToolTipShow_3ToolTipNormal() As String
        Get
            ' Returns the tooltip text for the show-tooltip option unchanged.
            Return Label_WorkflowUserToolTipShow_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserToolTipShow_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the category-level automatic event option. The per-channel captions (phone
    ''' inbound and outbound, fax, e-mail, letter) follow, each with its own tooltip.
    ''' </summary>
    Private Label_WorkflowUserAutoEvent_1Normal_Private As String
    ''' <summary>
    ''' The Description ties this caption to automatic events per category ('Rubrik'). The
    ''' channel-specific captions that follow each have a Description of the same shape.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei Rubrik' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEvent_1Normal() As String
        Get
            ' Returns the category-level automatic event caption. The channel captions are read
            ' through their own properties.
            Return Label_WorkflowUserAutoEvent_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the category-level caption. None of the channel captions is updated from it.
            Label_WorkflowUserAutoEvent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the category-level automatic event caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEvent_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei Rubrik' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEvent_3ToolTipNormal() As String
        Get
            ' Passes the category-level tooltip through unchanged.
            Return Label_WorkflowUserAutoEvent_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEvent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Inbound and outbound calls have separate caption and tooltip pairs, so the two
    ''' directions can be labelled differently.
    ''' </summary>
    Private Label_WorkflowUserAutoEventPhoneInbound_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei Telefonat (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventPhoneInbound_1Normal() As String
        Get
            ' Returns the inbound call caption. In a sorted grid it appears before the outbound
            ' entry, because 'I' comes before 'O' at the first character where the two names
            ' differ.
            Return Label_WorkflowUserAutoEventPhoneInbound_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the inbound call caption. The outbound caption keeps its own value.
            Label_WorkflowUserAutoEventPhoneInbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the inbound call caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei Telefonat (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal() As String
        Get
            ' Returns the inbound call tooltip as stored.
            Return Label_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventPhoneInbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for automatic events on outbound calls.
    ''' </summary>
    Private Label_WorkflowUserAutoEventPhoneOutbound_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei Telefonat (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventPhoneOutbound_1Normal() As String
        Get
            ' Reads the outbound call caption straight from its field.
            Return Label_WorkflowUserAutoEventPhoneOutbound_1Normal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventPhoneOutbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the outbound call caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei Telefonat (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal() As String
        Get
            ' Returns the outbound call tooltip, or Nothing if it was never assigned.
            Return Label_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for automatic events on faxes, with its tooltip partner directly below.
    ''' </summary>
    Private Label_WorkflowUserAutoEventFax_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei Telefax' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFax_1Normal() As String
        Get
            ' Returns the fax caption as stored.
            Return Label_WorkflowUserAutoEventFax_1Normal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventFax_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the fax caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventFax_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei Telefax' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFax_3ToolTipNormal() As String
        Get
            ' Passes the fax tooltip through unchanged.
            Return Label_WorkflowUserAutoEventFax_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventFax_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for automatic events on e-mails. The original-save and attachment-save
    ''' captions that follow add further e-mail options, each with its own pair.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMail_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei E-Mail' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMail_1Normal() As String
        Get
            ' Returns the e-mail caption, independent of the two e-mail option captions below.
            Return Label_WorkflowUserAutoEventEMail_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the e-mail caption. The original-save and attachment-save captions keep their
            ' values.
            Label_WorkflowUserAutoEventEMail_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the e-mail caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMail_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei E-Mail' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMail_3ToolTipNormal() As String
        Get
            ' Returns the e-mail tooltip as stored.
            Return Label_WorkflowUserAutoEventEMail_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventEMail_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for keeping the original e-mail with the logged event. It sits next to the
    ''' e-mail caption but holds only text, not the setting.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMailOriginalSave_1Normal_Private As String
    ''' <summary>
    ''' The Description quotes 'Original E-Mail beim Ereignis hinterlegen'. The letter counterpart
    ''' further down uses 'Original Brief' in the same position.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Original E-Mail beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMailOriginalSave_1Normal() As String
        Get
            ' Returns the e-mail original-save caption straight from its field.
            Return Label_WorkflowUserAutoEventEMailOriginalSave_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the e-mail original-save caption with no check.
            Label_WorkflowUserAutoEventEMailOriginalSave_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the e-mail original-save caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Original E-Mail beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal() As String
        Get
            ' Passes the e-mail original-save tooltip through unchanged.
            Return Label_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for saving e-mail attachments. Like its neighbours it holds only text.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMailAttachmentSave_1Normal_Private As String
    ''' <summary>
    ''' The Description for the attachment option does not start with 'Ereignisse automatisch
    ''' hinterlegen', unlike the channel captions, which sets it apart as an e-mail option rather
    ''' than a channel.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anhänge der E-Mail speichern' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMailAttachmentSave_1Normal() As String
        Get
            ' Returns the attachment-save caption as stored.
            Return Label_WorkflowUserAutoEventEMailAttachmentSave_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the attachment-save caption. The e-mail channel caption is unaffected.
            Label_WorkflowUserAutoEventEMailAttachmentSave_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the attachment-save caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anhänge der E-Mail speichern' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal() As String
        Get
            ' Returns the attachment-save tooltip, or Nothing if it was never set.
            Return Label_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption field for automatic events on letters, the last channel in this region.
    ''' </summary>
    Private Label_WorkflowUserAutoEventLetter_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignisse automatisch hinterlegen bei Brief' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetter_1Normal() As String
        Get
            ' Returns the letter caption straight from its field.
            Return Label_WorkflowUserAutoEventLetter_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the letter caption. The letter original-save caption keeps its own value.
            Label_WorkflowUserAutoEventLetter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the letter caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventLetter_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignisse automatisch hinterlegen bei Brief' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetter_3ToolTipNormal() As String
        Get
            ' Passes the letter tooltip through unchanged.
            Return Label_WorkflowUserAutoEventLetter_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventLetter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Letter counterpart of the e-mail original-save caption, paired with its own tooltip
    ''' entry.
    ''' </summary>
    Private Label_WorkflowUserAutoEventLetterOriginalSave_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Original Brief beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterOriginalSave_1Normal() As String
        Get
            ' Returns the letter original-save caption. It is independent of the e-mail
            ' original-save caption.
            Return Label_WorkflowUserAutoEventLetterOriginalSave_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the letter original-save caption with no validation.
            Label_WorkflowUserAutoEventLetterOriginalSave_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip field for the letter original-save caption.
    ''' </summary>
    Private Label_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Original Brief beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal() As String
        Get
            ' Returns the letter original-save tooltip as stored.
            Return Label_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal_Private
        End Get

        Set(value As String)
            Label_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the letter template used for addresses. As a String it is serialized as a
    ''' value, like the other captions in this region.
    ''' </summary>
    Private Label_WorkflowUserAutoEventLetterTemplateAddress_1Normal_Private As String
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Vorlage (Adress)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateAddress_1Normal() As String
        Get
            ' Returns the letter template caption for addresses, or Nothing until one has been
            ' assigned.
            Return Label_WorkflowUserAutoEventLetterTemplateAddress_1Normal_Private
        End Get

        Set(value As String)
            ' Stores the letter template caption. It is the last entry in the Workflow User part
            ' of the Variablen-Memory region.
            Label_WorkflowUserAutoEventLetterTemplateAddress_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region


End Class
