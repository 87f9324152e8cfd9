' Keeps the caption and tooltip texts for the shop part of the workflow program settings as
' overridable properties that an editing surface can group and explain. Each string property reads
' and writes its own _Private backing field with no validation, so whatever is assigned, Nothing
' included, comes back unchanged on the next read. Most string members come in pairs that share
' one stem: the caption ends in _1Normal and the tooltip in _3ToolTipNormal. The auto-implemented
' members at the end hold Text objects, which designer serialization writes out by content. Every
' member carries the Category Workflow_Program_Shop, so a property grid lists them under one
' heading, with the German Description text as its help line. The properties are independent of
' one another, so no call order is needed.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_Program_Shop_Options"

    ''' <summary>
    ''' Tooltip for the label of the shop's maximum article icon size. The German Description asks
    ''' the user to enter the tooltip caption of the label field 'Shop - Maximale Größe der
    ''' Artikel-Icon', and a property grid shows that text below this entry when it is selected.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Shop - Maximale Größe der Artikel-Icon' ein.")>
    Overridable Property Label_WorkflowProgramShopMaxSizeArticleIcon_3ToolTipNormal As String
        Get
            ' The getter returns the backing field directly. A read before any assignment yields
            ' whatever that field was initialised to, not a fallback or a default caption.
            Return Label_WorkflowProgramShopMaxSizeArticleIcon_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the reference as given. Nothing is trimmed, length-checked or
            ' announced through a change event, so a control showing this text only picks up a new
            ' value when it reads the property again.
            Label_WorkflowProgramShopMaxSizeArticleIcon_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the dummy article image label. Its Description quotes the caption with a
    ''' trailing colon, while the matching tooltip Description below quotes the same wording without
    ''' one.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Shop - Dummy-Artikelbild:' ein.")>
    Overridable Property Label_WorkflowProgramShopDummyArticleImage_1Normal As String
        Get
            ' Reads and writes of this pair go only to their own _Private fields, so setting the
            ' caption leaves the tooltip untouched.
            Return Label_WorkflowProgramShopDummyArticleImage_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopDummyArticleImage_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the dummy article image label. Because the property is Overridable, a derived
    ''' class can replace either accessor. Callers that use the property get the override, but code
    ''' that reads the _Private field directly bypasses it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Shop - Dummy-Artikelbild' ein.")>
    Overridable Property Label_WorkflowProgramShopDummyArticleImage_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopDummyArticleImage_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopDummyArticleImage_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop imprint entry. It starts a run of pairs for the shop's legal and
    ''' information texts: imprint, terms and conditions, right of withdrawal, privacy, support,
    ''' contact and dispatch.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Impressum Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopImprint_1Normal As String
        Get
            Return Label_WorkflowProgramShopImprint_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopImprint_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the shop imprint entry. To add another shop label, add both members with the
    ''' same stem, the same two attributes and the same _Private naming, so that it joins this group
    ''' in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Impressum Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopImprint_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopImprint_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopImprint_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's general terms and conditions (Allgemeine Geschäftsbedingungen). For
    ''' example, after assigning "AGB" the getter returns that same string object.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Allgemeine Geschäftsbedingungen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardBusinessConditions_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardBusinessConditions_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardBusinessConditions_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the general terms and conditions entry. Assigning Nothing is accepted and is
    ''' returned as Nothing, so any consumer must allow for a missing tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Allgemeine Geschäftsbedingungen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardBusinessConditions_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardBusinessConditions_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardBusinessConditions_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's right of withdrawal (Widerrufsrecht) entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Widerrufsrecht Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopRightOfWithdrawal_1Normal As String
        Get
            Return Label_WorkflowProgramShopRightOfWithdrawal_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopRightOfWithdrawal_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the right of withdrawal entry. Like its caption, it is stored independently and
    ''' has no link to the text of the withdrawal terms.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Widerrufsrecht Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopRightOfWithdrawal_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopRightOfWithdrawal_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopRightOfWithdrawal_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's privacy information (Datenschutz-Informationen) entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Datenschutz-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopPrivacyInfo_1Normal As String
        Get
            Return Label_WorkflowProgramShopPrivacyInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopPrivacyInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the privacy information entry. The Category string must stay exactly
    ''' Workflow_Program_Shop, because the grid groups entries by this literal text, and any
    ''' spelling change would move the entry under a separate heading.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Datenschutz-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopPrivacyInfo_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopPrivacyInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopPrivacyInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's support information entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Support-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopSupportInfo_1Normal As String
        Get
            Return Label_WorkflowProgramShopSupportInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSupportInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the support information entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Support-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopSupportInfo_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopSupportInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSupportInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's contact information entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kontakt-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopContactInfo_1Normal As String
        Get
            Return Label_WorkflowProgramShopContactInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopContactInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the contact information entry. Its getter and setter follow the same
    ''' pass-through pattern as every other string property here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Kontakt-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopContactInfo_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopContactInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopContactInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's dispatch (Versand) information entry, which ends the run of legal and
    ''' information texts.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Versand-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopDispatchInfo_1Normal As String
        Get
            Return Label_WorkflowProgramShopDispatchInfo_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopDispatchInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the dispatch information entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Versand-Informationen Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopDispatchInfo_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopDispatchInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopDispatchInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for an additional shop menu entry (Weiterer Menü-Eintrag).
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Weiterer Menü-Eintrag Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopOtherMenuEntry_1Normal As String
        Get
            Return Label_WorkflowProgramShopOtherMenuEntry_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopOtherMenuEntry_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the additional menu entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Weiterer Menü-Eintrag Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopOtherMenuEntry_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopOtherMenuEntry_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopOtherMenuEntry_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the automatic receipt confirmation text (Eingangsbestätigung) of the shop. The
    ''' member name speaks of incoming orders, while the Description speaks of an automatically
    ''' generated confirmation text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Text (automatisch) Eingangsbestätigung Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopTextIncomingOrders_1Normal As String
        Get
            Return Label_WorkflowProgramShopTextIncomingOrders_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextIncomingOrders_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the automatic receipt confirmation text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Text (automatisch) Eingangsbestätigung Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopTextIncomingOrders_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopTextIncomingOrders_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextIncomingOrders_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the automatic text shown for credit card entry in the shop.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Text (automatisch) Kreditkarteneingabe Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopTextCreditCardEntry_1Normal As String
        Get
            Return Label_WorkflowProgramShopTextCreditCardEntry_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextCreditCardEntry_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the automatic credit card entry text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Text (automatisch) Kreditkarteneingabe Shop' ein.")>
    Overridable Property Label_WorkflowProgramShopTextCreditCardEntry_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopTextCreditCardEntry_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextCreditCardEntry_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop's forgotten-password text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Text im Shop - Passwort vergessen' ein.")>
    Overridable Property Label_WorkflowProgramShopTextPasswordForgottenEntry_1Normal As String
        Get
            Return Label_WorkflowProgramShopTextPasswordForgottenEntry_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextPasswordForgottenEntry_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the forgotten-password text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Text im Shop - Passwort vergessen' ein.")>
    Overridable Property Label_WorkflowProgramShopTextPasswordForgottenEntry_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopTextPasswordForgottenEntry_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextPasswordForgottenEntry_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the text the shop shows when no article is found.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Text im Shop - Kein Artikel gefunden' ein.")>
    Overridable Property Label_WorkflowProgramShopTextNoArticleFoundEntry_1Normal As String
        Get
            Return Label_WorkflowProgramShopTextNoArticleFoundEntry_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextNoArticleFoundEntry_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the no-article-found text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Text im Shop - Kein Artikel gefunden' ein.")>
    Overridable Property Label_WorkflowProgramShopTextNoArticleFoundEntry_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopTextNoArticleFoundEntry_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopTextNoArticleFoundEntry_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default telephone type. It begins a group of four default contact types:
    ''' telephone, fax, e-mail and mobile (Handy).
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Telefon Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardPhoneType_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardPhoneType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardPhoneType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default telephone type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Telefon Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardPhoneType_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardPhoneType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardPhoneType_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default fax (Telefax) type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Telefax Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardFaxType_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardFaxType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardFaxType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default fax type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Telefax Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardFaxType_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardFaxType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardFaxType_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default e-mail type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard E-Mail Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardEMailType_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardEMailType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardEMailType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default e-mail type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard E-Mail Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardEMailType_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardEMailType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardEMailType_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default mobile phone type. The Description calls it Handy while the member
    ''' name says Mobile.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Handy Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardMobileType_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardMobileType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardMobileType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default mobile phone type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Handy Type' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardMobileType_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardMobileType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardMobileType_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default document feature (Beleg-Merkmal). The member name uses DocumentNote
    ''' for the same field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Beleg-Merkmal' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardDocumentNote_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardDocumentNote_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardDocumentNote_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default document feature.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Beleg-Merkmal' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardDocumentNote_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardDocumentNote_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardDocumentNote_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default delivery type (Liefer-Art). The member name calls it
    ''' DeliveryCondition.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Liefer-Art' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardDeliveryCondition_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardDeliveryCondition_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardDeliveryCondition_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default delivery type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Liefer-Art' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardDeliveryCondition_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardDeliveryCondition_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardDeliveryCondition_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default payment type (Zahlung-Art). The member name calls it
    ''' PaymentPractice.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Zahlung-Art' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardPaymentPractice_1Normal As String
        Get
            Return Label_WorkflowProgramShopStandardPaymentPractice_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardPaymentPractice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the default payment type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Zahlung-Art' ein.")>
    Overridable Property Label_WorkflowProgramShopStandardPaymentPractice_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopStandardPaymentPractice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopStandardPaymentPractice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the selection of payment types offered to new customers (Neukunden). It is a
    ''' single string, like the other captions, not a list of the payment types themselves.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Auswahl möglicher Zahlung-Arten für Neukunden' ein.")>
    Overridable Property Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal As String
        Get
            Return Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the new-customer payment type selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Auswahl möglicher Zahlung-Arten für Neukunden' ein.")>
    Overridable Property Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopSelectionPaymentPracticeNewCustomer_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the field naming the address through which the shop sends its e-mail
    ''' confirmation. It is the last string pair; the members after it use auto-implemented
    ''' properties of type Text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Shop - Shop- E-Mail Bestätigung über:' ein.")>
    Overridable Property Label_WorkflowProgramShopReturnEMailFrom_1Normal As String
        Get
            Return Label_WorkflowProgramShopReturnEMailFrom_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopReturnEMailFrom_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the shop's e-mail confirmation sender field. Its Description adds the word
    ''' Antwort (reply) to the wording used for the caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Shop - Shop- Antwort E-Mail Bestätigung über:' ein.")>
    Overridable Property Label_WorkflowProgramShopReturnEMailFrom_3ToolTipNormal As String
        Get
            Return Label_WorkflowProgramShopReturnEMailFrom_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowProgramShopReturnEMailFrom_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the shop's active switch. As an auto-implemented property, it gets a hidden
    ''' backing field generated by the compiler and holds the default value of Text until assigned.
    ''' Content visibility tells the designer serializer to write out the properties of the Text
    ''' object itself, not the property reference, so edits made inside that object persist.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Aktiv' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_Active As Text

    ''' <summary>
    ''' Label for the FTP section heading of the shop settings.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - FTP - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_FTP_Headline As Text

    ''' <summary>
    ''' Label for the FTP server field, which the Description marks as an IP address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - FTP - Server (IP)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_FTP_Server As Text

    ''' <summary>
    ''' Label for the FTP user name (Benutzername) field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - FTP - Benutzername' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_FTP_Account As Text

    ''' <summary>
    ''' Label for the FTP password field. It holds only the caption shown next to the input, not the
    ''' password value.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - FTP - Passwort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_FTP_Password As Text

    ''' <summary>
    ''' Label for the shop type (Shop-Art) selection.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Shop-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_Type As Text

    ''' <summary>
    ''' Heading label for the shop's information request when an article becomes available again. It
    ''' starts a group of three related labels: heading, permission switch and text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Informationsanfrage wenn Artikel wieder verfügbar - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_InfoInventoryAvailable_Headline As Text

    ''' <summary>
    ''' Label for the switch that allows (zulassen) these back-in-stock information requests.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Informationsanfrage wenn Artikel wieder verfügbar - zulassen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_InfoInventoryAvailable As Text

    ''' <summary>
    ''' Label for the text field of the back-in-stock information request.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Informationsanfrage wenn Artikel wieder verfügbar - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_InfoInventoryAvailableText As Text

    ''' <summary>
    ''' Heading label for the shop's additional filter (Zusatzfilter) section. Like the other Text
    ''' members, it is overridable and serialized by content.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Shop")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Zusatzfilter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Shop_AdditionalFilter_Headline As Text

#End Region


End Class
