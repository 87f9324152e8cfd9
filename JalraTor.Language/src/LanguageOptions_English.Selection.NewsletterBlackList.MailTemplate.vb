' Holds caption and message texts for three categories, MailTemplate, NewsletterBlackList and
' Selection, as overrides of properties declared on LanguageOptions, with the class split across
' partial files. Each property is a plain pass-through to its own private backing field: the
' setter stores the value unchanged and the getter returns it, with no validation, conversion or
' change notification, and no two properties share a field. The attributes serve design-time
' tools: Category groups entries by region name in a property grid, Description supplies the
' German help text shown for the selected entry, and DesignerSerializationVisibility.Content asks
' a designer serializer to write out the value's contents. Code holding the object as a
' LanguageOptions reaches these values through virtual dispatch, because every property here is
' declared Overrides.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "MailTemplate"


    ''' <summary>
    ''' Backing field for the Shop_Link variable caption; being private, it is reached from outside
    ''' only through the overriding property, so changing one caption can never affect another.
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_Link As Text
    ''' <summary>
    ''' Category("MailTemplate") puts this entry in the same property-grid group as the other eight
    ''' members of this region, and the Description identifies it as the ListView item caption for
    ''' the mail-template variable Shop_Link.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Shop_Link' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_Link() As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Shop_Link
        End Get
        Set(ByVal value As Text)
            ' The setter raises no event, so anything that read the caption earlier is not told
            ' about a new value and only sees it on its next read.
            Me._lsv_itm_MailTemplate_Variable_Shop_Link = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the ArticleDescription caption; the Description on the property below
    ''' refers to it by the German variable name Artikel_Bezeichnung rather than by the English
    ''' member name.
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_ArticleDescription As Text
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Artikel_Bezeichnung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_ArticleDescription() As Text
        Get
            ' The getter has no side effects, so designers and serializers may call it any number
            ' of times without altering the stored caption.
            Return Me._lsv_itm_MailTemplate_Variable_Shop_ArticleDescription
        End Get
        Set(ByVal value As Text)
            Me._lsv_itm_MailTemplate_Variable_Shop_ArticleDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the ArticleLink caption, typed Text like the other five ListView item
    ''' captions of this region, whereas the three message properties further down use plain String.
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_ArticleLink As Text
    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells a designer serializer to generate code for the
    ''' contents of the Text value rather than for a single assignment of the property itself.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Artikel_Link' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_ArticleLink() As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Shop_ArticleLink
        End Get
        Set(ByVal value As Text)
            ' Accepts Nothing as well as any Text value; edits made in a property grid and
            ' assignments made in code both end up in this one line.
            Me._lsv_itm_MailTemplate_Variable_Shop_ArticleLink = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the MailShop caption, which the Description names as the variable for the
    ''' shop owner's mail address (Mailadresse_Shopinhaber).
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_MailShop As Text
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Mailadresse_Shopinhaber' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_MailShop() As Text
        Get
            ' Returns the field directly; there is no fallback to a base-class or default text
            ' when the field holds Nothing.
            Return Me._lsv_itm_MailTemplate_Variable_Shop_MailShop
        End Get
        Set(ByVal value As Text)
            Me._lsv_itm_MailTemplate_Variable_Shop_MailShop = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the QuestionMail caption; the Description ties it to the inquiry
    ''' mail-address variable (Mailadresse_Anfrage).
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_QuestionMail As Text
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Mailadresse_Anfrage' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_QuestionMail() As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Shop_QuestionMail
        End Get
        Set(ByVal value As Text)
            ' Stored exactly as given; whitespace, letter case and length are not normalised here.
            Me._lsv_itm_MailTemplate_Variable_Shop_QuestionMail = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the QuestionTime caption, described as the inquiry-time variable
    ''' (AnfrageZeitpunkt); it is the last of the six ListView item captions in this region.
    ''' </summary>
    Private _lsv_itm_MailTemplate_Variable_Shop_QuestionTime As Text
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - AnfrageZeitpunkt' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_MailTemplate_Variable_Shop_QuestionTime() As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Shop_QuestionTime
        End Get
        Set(ByVal value As Text)
            Me._lsv_itm_MailTemplate_Variable_Shop_QuestionTime = value
        End Set
    End Property

    ''' <summary>
    ''' Message text for deleting a mail template, kept as a plain String; its Description tells
    ''' editors that the literal token #return# stands for a line break inside the message.
    ''' </summary>
    Private _msg_MailTemplate_Delete As String
    ''' <summary>
    ''' The Description is built by joining two literals with vbNewLine, so the placeholder hint
    ''' forms a separate line of the help text.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MailTemplate_Delete() As String
        Get
            Return Me._msg_MailTemplate_Delete
        End Get
        Set(ByVal value As String)
            ' No placeholder is checked or expanded on assignment; the text including #return# is
            ' stored verbatim, and any substitution happens outside this property.
            Me._msg_MailTemplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a mail template that was already deleted; its Description lists three
    ''' placeholders: #return# for a line break, #Zeit# for the deletion date and time, and
    ''' #Benutzer# for the user who deleted the record.
    ''' </summary>
    Private _msg_MailTemplate_Killed As String
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MailTemplate_Killed() As String
        Get
            Return Me._msg_MailTemplate_Killed
        End Get
        Set(ByVal value As String)
            ' Nothing here checks that #Zeit# or #Benutzer# are still present in a newly assigned
            ' text; the string is kept as it arrives.
            Me._msg_MailTemplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a mail template that already exists (Bereits Vorhanden), that is, a duplicate
    ''' record; like the delete message, its Description documents only the #return# placeholder.
    ''' </summary>
    Private _msg_MailTemplate_DoubleRecord As String
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_MailTemplate_DoubleRecord() As String
        Get
            Return Me._msg_MailTemplate_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' The setter overwrites any earlier value, so when captions are assigned more than
            ' once, the last assignment wins.
            Me._msg_MailTemplate_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "NewsletterBlackList"


    ''' <summary>
    ''' Button caption for the newsletter blacklist, the only member of this region typed TextType
    ''' rather than Text or String; the quoted '&amp;Newsl. Blacklist' in its Description contains
    ''' an ampersand, which in Windows Forms captions marks the following letter as the access key.
    ''' </summary>
    Private _btn_NewsletterBlackList As TextType
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '&Newsl. Blacklist' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_NewsletterBlackList() As TextType
        Get
            ' Returns the stored TextType unchanged; the property does not combine it with any
            ' other member of the class.
            Return Me._btn_NewsletterBlackList
        End Get
        Set(ByVal value As TextType)
            Me._btn_NewsletterBlackList = value
        End Set
    End Property


    ''' <summary>
    ''' Headline caption for the blacklist screen, kept separate from Headline_Register below, which
    ''' the Description ties to the headline of the listing.
    ''' </summary>
    Private _lbl_NewsletterBlackList_Headline As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_NewsletterBlackList_Headline() As Text
        Get
            Return Me._lbl_NewsletterBlackList_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_NewsletterBlackList_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Listing headline caption (Überschrift der Auflistung); because it has its own field, the
    ''' main headline and the listing headline can carry different text.
    ''' </summary>
    Private _lbl_NewsletterBlackList_Headline_Register As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_NewsletterBlackList_Headline_Register() As Text
        Get
            Return Me._lbl_NewsletterBlackList_Headline_Register
        End Get
        Set(ByVal value As Text)
            Me._lbl_NewsletterBlackList_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the e-mail address entry on the blacklist screen;
    ''' txt_NewsletterBlackList_MailAddress and lsv_clm_NewsletterBlackList_MailAddress hold further
    ''' captions for the same address, each in its own field, so wording changes have to be applied
    ''' to all three by hand.
    ''' </summary>
    Private _lbl_NewsletterBlackList_MailAddress As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - E-Mail Adresse' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_NewsletterBlackList_MailAddress() As Text
        Get
            Return Me._lbl_NewsletterBlackList_MailAddress
        End Get
        Set(ByVal value As Text)
            ' Assigning here leaves the matching text-field and column captions untouched.
            Me._lbl_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the info entry; as with the mail address, matching txt_ and lsv_clm_ members
    ''' follow further down and are stored independently.
    ''' </summary>
    Private _lbl_NewsletterBlackList_Info As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Blacklist - Info' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_NewsletterBlackList_Info() As Text
        Get
            Return Me._lbl_NewsletterBlackList_Info
        End Get
        Set(ByVal value As Text)
            Me._lbl_NewsletterBlackList_Info = value
        End Set
    End Property


    ''' <summary>
    ''' The Description speaks of the Beschriftung of a text field, meaning the caption associated
    ''' with the address text box, not the address value a user types.
    ''' </summary>
    Private _txt_NewsletterBlackList_MailAddress As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Blacklist - E-Mail Adresse' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_NewsletterBlackList_MailAddress() As Text
        Get
            Return Me._txt_NewsletterBlackList_MailAddress
        End Get
        Set(ByVal value As Text)
            Me._txt_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the info text field; Text-typed like the other text-field captions, and stored
    ''' without any check.
    ''' </summary>
    Private _txt_NewsletterBlackList_Info As Text
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Blacklist - Info' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_NewsletterBlackList_Info() As Text
        Get
            Return Me._txt_NewsletterBlackList_Info
        End Get
        Set(ByVal value As Text)
            Me._txt_NewsletterBlackList_Info = value
        End Set
    End Property


    ''' <summary>
    ''' Column header for the mail address column of the listing; unlike the label and text-field
    ''' captions, it is a plain String.
    ''' </summary>
    Private _lsv_clm_NewsletterBlackList_MailAddress As String
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Blacklist - E-Mail Adresse' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_NewsletterBlackList_MailAddress() As String
        Get
            Return Me._lsv_clm_NewsletterBlackList_MailAddress
        End Get
        Set(ByVal value As String)
            ' A String header is replaced as a whole; assigning Nothing or an empty string is
            ' accepted without complaint.
            Me._lsv_clm_NewsletterBlackList_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the info column; String-typed like the address column header above it.
    ''' </summary>
    Private _lsv_clm_NewsletterBlackList_Info As String
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Blacklist - Info' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_NewsletterBlackList_Info() As String
        Get
            Return Me._lsv_clm_NewsletterBlackList_Info
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_NewsletterBlackList_Info = value
        End Set
    End Property


    ''' <summary>
    ''' Delete-confirmation message for a blacklist entry; its Description documents #return# as the
    ''' line-break placeholder, the same convention the MailTemplate messages use.
    ''' </summary>
    Private _msg_NewsletterBlackList_Delete As String
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_NewsletterBlackList_Delete() As String
        Get
            Return Me._msg_NewsletterBlackList_Delete
        End Get
        Set(ByVal value As String)
            Me._msg_NewsletterBlackList_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a blacklist entry that was already deleted; its Description lists the same three
    ''' placeholders (#return#, #Zeit#, #Benutzer#) documented for msg_MailTemplate_Killed.
    ''' </summary>
    Private _msg_NewsletterBlackList_Killed As String
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_NewsletterBlackList_Killed() As String
        Get
            Return Me._msg_NewsletterBlackList_Killed
        End Get
        Set(ByVal value As String)
            Me._msg_NewsletterBlackList_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-entry message for the blacklist; with Delete and Killed, it mirrors the three
    ''' messages of the MailTemplate region.
    ''' </summary>
    Private _msg_NewsletterBlackList_DoubleRecord As String
    <System.ComponentModel.Category("NewsletterBlackList"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Blacklist - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_NewsletterBlackList_DoubleRecord() As String
        Get
            Return Me._msg_NewsletterBlackList_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Stored verbatim; nothing here compares it with the MailTemplate duplicate message or
            ' keeps the two in step.
            Me._msg_NewsletterBlackList_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Selection"


    ''' <summary>
    ''' Button caption for the Selection screen, typed TextType like btn_NewsletterBlackList; its
    ''' Description quotes 'Selektion' with no ampersand.
    ''' </summary>
    Private _btn_Selection As TextType
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Selektion' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_Selection() As TextType
        Get
            Return Me._btn_Selection
        End Get
        Set(ByVal value As TextType)
            Me._btn_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' Main headline caption of the Selection screen.
    ''' </summary>
    Private _lbl_Selection_Headline As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_Headline() As Text
        Get
            Return Me._lbl_Selection_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' Listing headline caption; Headline_Search and Headline_Selection below carry the identical
    ''' Description string, so in a property grid these three can be told apart only by their
    ''' property names.
    ''' </summary>
    Private _lbl_Selection_Headline_Register As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_Headline_Register() As Text
        Get
            Return Me._lbl_Selection_Headline_Register
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_Headline_Register = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the search headline, held in its own field and independent of the other headline
    ''' captions.
    ''' </summary>
    Private _lbl_Selection_Headline_Search As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_Headline_Search() As Text
        Get
            Return Me._lbl_Selection_Headline_Search
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_Headline_Search = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the selection headline, the last of the four Selection headline fields.
    ''' </summary>
    Private _lbl_Selection_Headline_Selection As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_Headline_Selection() As Text
        Get
            Return Me._lbl_Selection_Headline_Selection
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_Headline_Selection = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the Matchcode entry; txt_Selection_Matchcode and lsv_clm_Selection_Matchcode
    ''' hold further captions for the same concept, each in a separate field.
    ''' </summary>
    Private _lbl_Selection_Matchcode As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_Matchcode() As Text
        Get
            Return Me._lbl_Selection_Matchcode
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' First of eight Text captions for active flags, one each for Customer, Distributor, Agent,
    ''' Association, User, Producer, Object and Article; the Description calls this one Kunde-Aktiv.
    ''' </summary>
    Private _lbl_Selection_CustomerActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Kunde-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_CustomerActive() As Text
        Get
            Return Me._lbl_Selection_CustomerActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_CustomerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the distributor-active entry, described as Lieferant-Aktiv.
    ''' </summary>
    Private _lbl_Selection_DistributorActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Lieferant-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_DistributorActive() As Text
        Get
            Return Me._lbl_Selection_DistributorActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_DistributorActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agent-active entry, described as Vertreter-Aktiv.
    ''' </summary>
    Private _lbl_Selection_AgentActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Vertreter-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
   Public Overrides Property lbl_Selection_AgentActive() As Text
        Get
            Return Me._lbl_Selection_AgentActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_AgentActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the association-active entry, described as Verband-Aktiv.
    ''' </summary>
    Private _lbl_Selection_AssociationActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Verband-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_AssociationActive() As Text
        Get
            Return Me._lbl_Selection_AssociationActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_AssociationActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the user-active entry; the Description calls it Mitarbeiter-Aktiv.
    ''' </summary>
    Private _lbl_Selection_UserActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Mitarbeiter-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_UserActive() As Text
        Get
            Return Me._lbl_Selection_UserActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_UserActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the producer-active entry, described as Hersteller-Aktiv.
    ''' </summary>
    Private _lbl_Selection_ProducerActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Hersteller-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_ProducerActive() As Text
        Get
            Return Me._lbl_Selection_ProducerActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_ProducerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the object-active entry, described as Objekt-Aktiv.
    ''' </summary>
    Private _lbl_Selection_ObjectActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Objekt-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_ObjectActive() As Text
        Get
            Return Me._lbl_Selection_ObjectActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_ObjectActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the article-active entry (Artikel-Aktiv), the last of the eight active-flag
    ''' captions.
    ''' </summary>
    Private _lbl_Selection_ArticleActive As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Selektion - Artikel-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_Selection_ArticleActive() As Text
        Get
            Return Me._lbl_Selection_ArticleActive
        End Get
        Set(ByVal value As Text)
            Me._lbl_Selection_ArticleActive = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Matchcode text field, kept apart from the Matchcode label caption above.
    ''' </summary>
    Private _txt_Selection_Matchcode As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Selektion - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_Selection_Matchcode() As Text
        Get
            Return Me._txt_Selection_Matchcode
        End Get
        Set(ByVal value As Text)
            Me._txt_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Selection ListView as a whole (Auflistung), typed Text, whereas its column
    ''' headers below are plain String.
    ''' </summary>
    Private _lsv_Selection As Text
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Selektion - Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_Selection() As Text
        Get
            Return Me._lsv_Selection
        End Get
        Set(ByVal value As Text)
            Me._lsv_Selection = value
        End Set
    End Property


    ''' <summary>
    ''' First of nine String column headers, listed in the same order as the label captions:
    ''' Matchcode first, then the eight active flags.
    ''' </summary>
    Private _lsv_clm_Selection_Matchcode As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_Matchcode() As String
        Get
            Return Me._lsv_clm_Selection_Matchcode
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the customer-active column.
    ''' </summary>
    Private _lsv_clm_Selection_CustomerActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Kunde-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_CustomerActive() As String
        Get
            Return Me._lsv_clm_Selection_CustomerActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_CustomerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the distributor-active column.
    ''' </summary>
    Private _lsv_clm_Selection_DistributorActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Lieferant-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_DistributorActive() As String
        Get
            Return Me._lsv_clm_Selection_DistributorActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_DistributorActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the agent-active column.
    ''' </summary>
    Private _lsv_clm_Selection_AgentActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Vertreter-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_AgentActive() As String
        Get
            Return Me._lsv_clm_Selection_AgentActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_AgentActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the association-active column.
    ''' </summary>
    Private _lsv_clm_Selection_AssociationActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Verband-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_AssociationActive() As String
        Get
            Return Me._lsv_clm_Selection_AssociationActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_AssociationActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the user-active column (Mitarbeiter-Aktiv).
    ''' </summary>
    Private _lsv_clm_Selection_UserActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Mitarbeiter-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_UserActive() As String
        Get
            Return Me._lsv_clm_Selection_UserActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_UserActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the producer-active column.
    ''' </summary>
    Private _lsv_clm_Selection_ProducerActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Hersteller-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_ProducerActive() As String
        Get
            Return Me._lsv_clm_Selection_ProducerActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_ProducerActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the object-active column.
    ''' </summary>
    Private _lsv_clm_Selection_ObjectActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Objekt-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_ObjectActive() As String
        Get
            Return Me._lsv_clm_Selection_ObjectActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_ObjectActive = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the article-active column, the last of the nine.
    ''' </summary>
    Private _lsv_clm_Selection_ArticleActive As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Selektion - Artikel-Aktiv' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_Selection_ArticleActive() As String
        Get
            Return Me._lsv_clm_Selection_ArticleActive
        End Get
        Set(ByVal value As String)
            Me._lsv_clm_Selection_ArticleActive = value
        End Set
    End Property

    ''' <summary>
    ''' Delete-confirmation message for a selection; as in the other regions, #return# in the text
    ''' marks a line break according to its Description.
    ''' </summary>
    Private _msg_Selection_Delete As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Selektion - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_Selection_Delete() As String
        Get
            Return Me._msg_Selection_Delete
        End Get
        Set(ByVal value As String)
            Me._msg_Selection_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a selection that was already deleted; its Description documents the same three
    ''' placeholders as the other Killed messages: #return#, #Zeit# and #Benutzer#.
    ''' </summary>
    Private _msg_Selection_Killed As String
    <System.ComponentModel.Category("Selection"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Selektion - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_Selection_Killed() As String
        Get
            Return Me._msg_Selection_Killed
        End Get
        Set(ByVal value As String)
            ' As with every setter here, the message is stored verbatim, and placeholders stay in
            ' the text as literal tokens.
            Me._msg_Selection_Killed = value
        End Set
    End Property

#End Region

End Class
