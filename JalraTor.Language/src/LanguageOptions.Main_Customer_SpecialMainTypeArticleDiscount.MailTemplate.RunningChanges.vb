' Holds the display texts for several screens: the variable list items and messages of the
' mail-template editor, the search filter of the article additional-info report, three
' running-change dialogs and the customer special-discount screen. Each property only passes a
' value to and from one backing member. The System.ComponentModel attributes let a PropertyGrid
' group the properties by Category and show the German Description as help text. Content
' visibility makes the designer serializer write the members of each Text or TextType object
' rather than replace the object. No call order is required, because no property reads another.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Language_MailTemplate"

#Region "Items"
    ''' <summary>
    ''' Category sets the heading this property appears under in a PropertyGrid. Description
    ''' supplies the help text shown for it. Content makes the designer serializer persist the
    ''' members of the returned Text object rather than a new reference. Overridable lets a derived
    ''' language class replace the getter or setter.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Artikel_Bezeichnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_ArticleDescription As Text
        Get
            ' Text is compared with IsNot Nothing further down, so it is a reference type. The
            ' getter therefore hands out the stored instance itself, and changing its members
            ' through the result changes what this object holds.
            Return _lsv_itm_MailTemplate_Variable_Shop_ArticleDescription
        End Get
        Set(value As Text)
            ' There is no Nothing check here. The value is stored as given, so after assigning
            ' Nothing the getter returns Nothing and Content serialization has no object whose
            ' members it can write. The same holds for every Text and TextType setter
            ' in this file except the two report text fields.
            _lsv_itm_MailTemplate_Variable_Shop_ArticleDescription = value
        End Set
    End Property

    ''' <summary>
    ''' This has the same shape as the item above. A PropertyGrid groups by Category, not by
    ''' declaration order, so moving this block within the file changes nothing on screen.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Artikel_Link' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_ArticleLink As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Shop_ArticleLink
        End Get
        Set(value As Text)
            ' Assigning a new Text replaces the whole instance, so the members of the old one are
            ' not merged into the new one.
            _lsv_itm_MailTemplate_Variable_Shop_ArticleLink = value
        End Set
    End Property

    ''' <summary>
    ''' The grid lists the property name, while the Description carries the German item label.
    ''' Designer-generated code refers to the property name, so renaming it breaks text that was
    ''' already serialized under the old name.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Mailadresse_Shopinhaber' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_MailShop As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Shop_MailShop
        End Get
        Set(value As Text)
            ' This stores the given reference unchanged, like every other setter here.
            _lsv_itm_MailTemplate_Variable_Shop_MailShop = value
        End Set
    End Property

    ''' <summary>
    ''' This belongs to the shop variable items, grouped under MailTemplate with the items above.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - Mailadresse_Anfrage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_QuestionMail As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Shop_QuestionMail
        End Get
        Set(value As Text)
            _lsv_itm_MailTemplate_Variable_Shop_QuestionMail = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the five shop variable items. Each item has its own backing member, so
    ''' setting one never affects another.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Shop - AnfrageZeitpunkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Shop_QuestionTime As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Shop_QuestionTime
        End Get
        Set(value As Text)
            _lsv_itm_MailTemplate_Variable_Shop_QuestionTime = value
        End Set
    End Property

    ''' <summary>
    ''' The Description path names the newsletter, yet the Category is still "MailTemplate", so both
    ''' newsletter items appear in the same grid group as the shop items.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Newsletter - Abmeldung_InternetBeiCS' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Newsletter_CheckoutAboutCS As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Newsletter_CheckoutAboutCS
        End Get
        Set(value As Text)
            _lsv_itm_MailTemplate_Variable_Newsletter_CheckoutAboutCS = value
        End Set
    End Property

    ''' <summary>
    ''' This is the counterpart of the item above. The two are stored separately and nothing here
    ''' keeps them consistent.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Newsletter - Abmeldung_InternetOhneCS' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Newsletter_CheckoutWithoutCS As Text
        Get
            Return _lsv_itm_MailTemplate_Variable_Newsletter_CheckoutWithoutCS
        End Get
        Set(value As Text)
            _lsv_itm_MailTemplate_Variable_Newsletter_CheckoutWithoutCS = value
        End Set
    End Property
#End Region

#Region "Meldungen"
    ''' <summary>
    ''' The Description joins two constant strings with vbNewLine. That is allowed because attribute
    ''' arguments must be constants and vbNewLine is one. The help pane shows the placeholder note
    ''' on its own line.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MailTemplate_Delete As String
        Get
            ' The text is returned exactly as stored. The #return# placeholder named in the
            ' Description is not replaced here, so whoever shows the message must do that
            ' substitution.
            Return _msg_MailTemplate_Delete
        End Get
        Set(value As String)
            ' The setter does not check for placeholders, so a text without #return# is accepted
            ' and simply produces no line break when displayed.
            _msg_MailTemplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names three placeholders: #return#, #Zeit# and #Benutzer#. None of them is
    ''' checked or filled in here. A text that leaves out #Zeit#, for example, is stored and later
    ''' shown without the deletion time.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MailTemplate_Killed As String
        Get
            Return _msg_MailTemplate_Killed
        End Get
        Set(value As String)
            ' This stores the raw template string. A Nothing value is accepted too.
            _msg_MailTemplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The message for a record that already exists. Like the other messages, it carries only
    ''' #return# according to its Description.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'E-Mail Vorlage - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_MailTemplate_DoubleRecord As String
        Get
            Return _msg_MailTemplate_DoubleRecord
        End Get
        Set(value As String)
            ' This is the last setter of the mail-template region. It behaves like the two message
            ' setters before it.
            _msg_MailTemplate_DoubleRecord = value
        End Set
    End Property
#End Region
#End Region

#Region "ReportSearch_ArticleAdditionalInfo"

#Region "LabelHeadline"
    ''' <summary>
    ''' The report properties are plain Strings with no DesignerSerializationVisibility attribute,
    ''' so the default applies and the serializer writes the string value itself. They read and
    ''' write members ending in _Private instead of underscore fields.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchArticleAdditionalInfo_1Normal As String
        Get
            ' Reading goes through
            ' Me.LabelHeadline_ReportSearchArticleAdditionalInfo_1Normal_Private, so any logic in
            ' that member also applies to this getter.
            Return Me.LabelHeadline_ReportSearchArticleAdditionalInfo_1Normal_Private
        End Get
        Set(value As String)
            ' Writing forwards to the _Private member. Nothing here checks for Nothing or an empty
            ' string before it does.
            Me.LabelHeadline_ReportSearchArticleAdditionalInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description marks this as the tooltip text for a headline label. It is stored apart from
    ''' the headline text above, and setting one never fills in the other.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Artikel-Auswahl' an.")>
    Public Overridable Property LabelHeadline_ReportSearchArticleAdditionalInfo_3ToolTipNormal As String
        Get
            ' This returns whatever the _Private tooltip member holds.
            Return Me.LabelHeadline_ReportSearchArticleAdditionalInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchArticleAdditionalInfo_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Label"
    ''' <summary>
    ''' The label text for the "article since" search filter. Its tooltip is a separate property
    ''' below with the same name stem.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Artikel - Artikel seit' ein.")>
    Public Overridable Property Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_1Normal As String
        Get
            Return Me.Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_1Normal_Private
        End Get
        Set(value As String)
            ' This forwards to the matching _Private member without any check.
            Me.Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text for the same "article since" label. It pairs with the label property above
    ''' only through the shared name stem.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Artikel - Artikel seit' ein.")>
    Public Overridable Property Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_3ToolTipNormal As String
        Get
            Return Me.Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This sets the tooltip member only, and the label text stays as it was.
            Me.Label_Report_SearchFilterArticleAdditionalInfo_ArticleSince_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Textfeld"
    ''' <summary>
    ''' The Category string here differs from the "ReportSearch_ArticleAdditionalInfo" used by the
    ''' rest of this region. A PropertyGrid therefore shows the two text fields under a separate
    ''' heading, although the region groups them together.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_Article_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Zusatzinfo - von Artikel seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceFrom As Text
        Get
            ' This getter returns the stored Text instance, which is the last non-Nothing value
            ' that was assigned.
            Return _txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceFrom
        End Get
        Set(value As Text)
            ' A Nothing value is ignored without any error. For example, after assigning instance
            ' A and then Nothing, the getter still returns A. The setter therefore never clears
            ' the field.
            If value IsNot Nothing Then
                ' This assignment runs only for a real instance, and it replaces the previous
                ' object completely.
                _txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceFrom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The "to" boundary text of the same filter. It is guarded like the "from" field, but on its
    ''' own, so Nothing here leaves the "from" text untouched.
    ''' </summary>
    <System.ComponentModel.Category("Report_SearchFilter_Article_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Artikel-Zusatzinfo - bis Artikel seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceTo As Text
        Get
            ' This returns the last non-Nothing Text assigned to the "to" field.
            Return _txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceTo
        End Get
        Set(value As Text)
            ' The same guard as for the "from" field applies: assigning Nothing keeps the previous
            ' instance.
            If value IsNot Nothing Then
                _txt_Report_SearchFilter_Article_AdditionalInfo_ArticleSinceTo = value
            End If
        End Set
    End Property
#End Region

#Region "CheckBox"
    ''' <summary>
    ''' The checkbox caption for choosing by "article since". It is a plain String, so the
    ''' serializer writes its value directly.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Artikel seit' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_1Normal As String
        Get
            Return Me.CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_1Normal_Private
        End Get
        Set(value As String)
            ' This forwards to the _Private checkbox member without checking the value.
            Me.CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text for the same checkbox group. It is held in its own _Private member.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleAdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Artikel seit' an.")>
    Public Overridable Property CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_3ToolTipNormal As String
        Get
            Return Me.CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This sets only the tooltip member.
            Me.CheckBox_Report_SearchFilterQueryArticleAdditionalInfo_ArticleSince_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#End Region

    ''' <summary>
    ''' The running-change properties sit outside any #Region. Each of their three Categories uses
    ''' the same four-part shape: Headline, InfoNone, Info and a label for the preset value.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_BriefCaseFolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Aktenkoffer-Verzeichnisse nach Voreinstellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BriefCaseFolder_Headline As Text
        Get
            ' This returns the stored headline Text instance.
            Return _lbl_RunningChanges_BriefCaseFolder_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_BriefCaseFolder_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' InfoNone and Info are two independent texts. Nothing in this class chooses between them, so
    ''' the dialog must pick the one that fits the current selection state.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_BriefCaseFolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Aktenkoffer-Verzeichnisse nach Voreinstellung - Info ohne Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BriefCaseFolder_InfoNone As Text
        Get
            ' This returns the "no selection" info text unchanged.
            Return _lbl_RunningChanges_BriefCaseFolder_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_BriefCaseFolder_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' The info text shown alongside the briefcase-folder selection. It is stored separately from
    ''' InfoNone.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_BriefCaseFolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung des Stammsatz-Typ nach Voreinstellung - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BriefCaseFolder_Info As Text
        Get
            Return _lbl_RunningChanges_BriefCaseFolder_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_BriefCaseFolder_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the briefcase-folder preset. It completes the four BriefCaseFolder texts in
    ''' this Category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_BriefCaseFolder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Aktenkoffer-Verzeichnisse nach Voreinstellung - Stammsatz-Typ Voreinstellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_BriefCaseFolder_BriefCaseFolder As Text
        Get
            Return _lbl_RunningChanges_BriefCaseFolder_BriefCaseFolder
        End Get
        Set(value As Text)
            _lbl_RunningChanges_BriefCaseFolder_BriefCaseFolder = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the "RunningChanges_PaymentPractice" group, which mirrors the four
    ''' BriefCaseFolder texts under its own Category heading.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Zahlung-Art nach Voreinstellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_PaymentPractice_Headline As Text
        Get
            Return _lbl_RunningChanges_PaymentPractice_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_PaymentPractice_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The "no selection" info text for the payment dialog. It is independent of the matching
    ''' BriefCaseFolder text.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Zahlung-Art nach Voreinstellung - Info ohne Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_PaymentPractice_InfoNone As Text
        Get
            Return _lbl_RunningChanges_PaymentPractice_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_PaymentPractice_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' The info text shown for the payment dialog alongside InfoNone.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Zahlung-Art nach Voreinstellung - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_PaymentPractice_Info As Text
        Get
            Return _lbl_RunningChanges_PaymentPractice_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_PaymentPractice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the payment-type preset. It is the last property in this Category.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Zahlung-Art nach Voreinstellung - Zahlung-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_PaymentPractice_PaymentPractice As Text
        Get
            Return _lbl_RunningChanges_PaymentPractice_PaymentPractice
        End Get
        Set(value As Text)
            _lbl_RunningChanges_PaymentPractice_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' This starts the "RunningChanges_MainType" group, which has the same four-text layout.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_MainType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Stammsatz-Art nach Voreinstellung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_MainType_Headline As Text
        Get
            Return _lbl_RunningChanges_MainType_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_MainType_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The "no selection" info text for the MainType dialog.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_MainType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Stammsatz-Art nach Voreinstellung - Info ohne Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_MainType_InfoNone As Text
        Get
            Return _lbl_RunningChanges_MainType_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_MainType_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' The info text for the MainType dialog. It has its own backing member and does not share one
    ''' with InfoNone.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_MainType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Stammsatz-Art nach Voreinstellung - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_MainType_Info As Text
        Get
            Return _lbl_RunningChanges_MainType_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_MainType_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the MainType preset. It closes the running-change properties.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_MainType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Stammsatz-Art nach Voreinstellung - Stammsatz-Art Voreinstellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_MainType_MainType As Text
        Get
            Return _lbl_RunningChanges_MainType_MainType
        End Get
        Set(value As Text)
            _lbl_RunningChanges_MainType_MainType = value
        End Set
    End Property

#Region "Language_Main_Customer_SpecialMainTypeDiscount"
#Region "Buttons"
    ''' <summary>
    ''' The two buttons use TextType rather than Text, but are Content-serialized like
    ''' the labels. The "_BaseInfo" button has its own Category, so it appears in a separate
    ''' grid group from the rest of the special-discount screen.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderrabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialMainTypeArticleDiscount As TextType
        Get
            ' The getter returns the stored TextType exactly as it was assigned.
            Return _btn_Main_Customer_SpecialMainTypeArticleDiscount
        End Get
        Set(value As TextType)
            ' The setter stores the given TextType unchecked.
            _btn_Main_Customer_SpecialMainTypeArticleDiscount = value
        End Set
    End Property

    ''' <summary>
    ''' This button shares the screen with the one above but is listed under the
    ''' "Main_Customer_SpecialMainTypeArticleDiscount_BaseInfo" heading.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount_BaseInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Sonderrabatt - E.K. Information des ausgewählten Artikels' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_SpecialMainTypeArticleDiscount_BaseInfo As TextType
        Get
            Return _btn_Main_Customer_SpecialMainTypeArticleDiscount_BaseInfo
        End Get
        Set(value As TextType)
            ' This stores the given value, with no Nothing check.
            _btn_Main_Customer_SpecialMainTypeArticleDiscount_BaseInfo = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The headline label for the special-discount screen. Its Description text is word for word
    ''' the same as the one on the _Register property below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Because both Descriptions are identical, the property name is the only thing in the grid
    ''' that tells this headline apart from the one above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline_Register As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the article-type field of the special-discount screen.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Artikel-Type' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_MainType As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_MainType
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_MainType = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the discount info text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabattinfo' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Info As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Info
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the document-note field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the customer's special discount value.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Sonderrabatt des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Discount As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Discount
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Discount = value
        End Set
    End Property

    ''' <summary>
    ''' The three discount scales are separate properties rather than a collection. A fourth scale
    ''' would need its own property, its own backing member and the same three attributes.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 1 des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale1 As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale1
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale1 = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the second scale. It is stored apart from scales 1 and 3.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 2 des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale2 As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale2
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale2 = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the third scale and the last property of the class. It has the same shape and
    ''' attributes as the other two scales.
    ''' </summary>
    <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleDiscount")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Sonderrabatt - Rabatt-Staffel 3 des Kunden' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale3 As Text
        Get
            Return _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale3
        End Get
        Set(value As Text)
            _lbl_Main_Customer_SpecialMainTypeArticleDiscount_Scale3 = value
        End Set
    End Property


#End Region


End Class
