' Supplies the English main-menu captions for the master-data, print, text-processing, newsletter,
' settings and system groups by overriding Menu-typed properties of LanguageOptions. Each property
' only passes through to its backing field: the getter returns it and the setter overwrites it,
' with no validation, events, shared state or required call order between properties. The
' attributes, imported from System.ComponentModel, drive design-time tooling. Category puts every
' entry under "Global_Menu" in a property grid, and Description gives German help text naming the
' menu path. DesignerSerializationVisibility.Content tells the designer serializer to persist the
' Menu object's members rather than the property reference. Because these are overrides, code
' holding a LanguageOptions reference reads and writes these same fields.
Imports System.ComponentModel

#Region "Erweiterte Optionen"

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Menu"

#Region "mnu MasterData 1"

    ''' <summary>
    ''' Caption for the producer entry, described as 'Hauptmenü - Stammdaten - Hersteller', the
    ''' first master-data entry here.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Hersteller' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Producer As Menu
        Get
            ' Returns the backing field unchanged. Before any assignment this is the field's
            ' default value, so the getter supplies no fallback caption.
            Return _mnu_MasterData_Producer
        End Get
        Set(value As Menu)
            ' Stores whatever is passed, including Nothing, with no check or change notification,
            ' so the next get returns exactly this value.
            _mnu_MasterData_Producer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the master-data object entry ('Stammdaten - Objekt'). Content serialization
    ''' persists the members of this Menu rather than a new assignment of the property.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Objekt' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Object As Menu
        Get
            Return _mnu_MasterData_Object
        End Get
        Set(value As Menu)
            _mnu_MasterData_Object = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the master-data article entry. It is a separate property from the article search
    ''' entry further down, so the two captions can differ.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Artikel' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Article As Menu
        Get
            Return _mnu_MasterData_Article
        End Get
        Set(value As Menu)
            _mnu_MasterData_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cross-record search entry. According to the descriptions, it is the parent
    ''' of the two search properties that follow.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Search As Menu
        Get
            Return _mnu_MasterData_Search
        End Get
        Set(value As Menu)
            _mnu_MasterData_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Search submenu for master-record addresses, one level below mnu_MasterData_Search. The two
    ''' properties have separate fields, so setting the parent leaves this caption as it was.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche - Stammsatz-Adresse' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Search_Main As Menu
        Get
            Return _mnu_MasterData_Search_Main
        End Get
        Set(value As Menu)
            _mnu_MasterData_Search_Main = value
        End Set
    End Property

    ''' <summary>
    ''' Search submenu for article records and sibling of mnu_MasterData_Search_Main. Its setter
    ''' likewise leaves the parent caption untouched.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Stammsatz übergreifende Suche - Stammsatz-Artikel' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_Search_Article As Menu
        Get
            Return _mnu_MasterData_Search_Article
        End Get
        Set(value As Menu)
            _mnu_MasterData_Search_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for event entry ('Ereigniseingabe'). Despite the Extern suffix in the name, the
    ''' description places it directly under master data.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Ereigniseingabe' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_EventExtern As Menu
        Get
            Return _mnu_MasterData_EventExtern
        End Get
        Set(value As Menu)
            _mnu_MasterData_EventExtern = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the document-entry parent ('Belegeingabe'). The descriptions of the next five
    ''' DocumentExtern_* properties place each of them under this entry.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern As Menu
        Get
            Return _mnu_MasterData_DocumentExtern
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern = value
        End Set
    End Property

    ''' <summary>
    ''' Submenu 'Belegeingabe - Bestellung' (ordering) under mnu_MasterData_DocumentExtern.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Bestellung' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern_Booking As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_Booking
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_Booking = value
        End Set
    End Property

    ''' <summary>
    ''' Submenu 'Belegeingabe - Fakturation' (billing), a sibling of the ordering entry.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Fakturation' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern_Billing As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_Billing
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_Billing = value
        End Set
    End Property

    ''' <summary>
    ''' Submenu 'Belegeingabe - Handelsvertretung' (commercial agency). The variant without articles
    ''' follows as its own property with its own field.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Handelsvertretung' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern_CommercialAgency As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_CommercialAgency
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_CommercialAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Submenu for commercial agency without articles. It is kept apart from
    ''' mnu_MasterData_DocumentExtern_CommercialAgency, so the two captions are edited
    ''' independently.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Handelsvertretung (ohne Artikel)' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Batch-processing entry. Its name extends ..._CommercialAgencyWithoutArticle, but the
    ''' description places it directly under 'Belegeingabe' as a sibling of that entry, not as its
    ''' child.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Belegeingabe - Stapelverarbeitung Handelsvertretung (ohne Artikel)' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing As Menu
        Get
            Return _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing
        End Get
        Set(value As Menu)
            _mnu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing = value
        End Set
    End Property

    ''' <summary>
    ''' The property name says CTI while the description labels the entry 'ACD'. Overrides bind by
    ''' name and signature, so code must use mnu_MasterData_CTI regardless of the label.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - ACD' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_CTI As Menu
        Get
            Return _mnu_MasterData_CTI
        End Get
        Set(value As Menu)
            _mnu_MasterData_CTI = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the call-list entry ('Anrufliste') under master data.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Anrufliste' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_CallList As Menu
        Get
            Return _mnu_MasterData_CallList
        End Get
        Set(value As Menu)
            _mnu_MasterData_CallList = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the make-call entry ('Telefonwahl'), the last master-data entry in this group.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Stammdaten - Telefonwahl' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_MasterData_MakeCall As Menu
        Get
            Return _mnu_MasterData_MakeCall
        End Get
        Set(value As Menu)
            _mnu_MasterData_MakeCall = value
        End Set
    End Property

#End Region

#Region "mnu Report 1"

    ''' <summary>
    ''' Top-level print menu caption ('Hauptmenü - Drucken'). The descriptions of the properties
    ''' through mnu_Report_CashRegister place each of them directly under this entry.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report As Menu
        Get
            ' Because this overrides the base property, a LanguageOptions reference to this object
            ' also returns this field.
            Return _mnu_Report
        End Get
        Set(value As Menu)
            ' There is no ordering dependency here: setting this parent caption before or after
            ' its child entries does not affect them.
            _mnu_Report = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for master-data lists ('Stammdaten-Listen'). It pairs with mnu_Report_LabelMain,
    ''' which covers labels for the same data.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Stammdaten-Listen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_Main As Menu
        Get
            Return _mnu_Report_Main
        End Get
        Set(value As Menu)
            _mnu_Report_Main = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for master-data labels. The attribute lines are indented differently, but the
    ''' attributes match those of every other entry.
    ''' </summary>
    <Category("Global_Menu"),
        Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Stammdaten-Etiketten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_LabelMain As Menu
        Get
            Return _mnu_Report_LabelMain
        End Get
        Set(value As Menu)
            _mnu_Report_LabelMain = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for constant lists under print. Its label counterpart is mnu_Report_LabelConstant.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Konstanten-Listen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_Constant As Menu
        Get
            Return _mnu_Report_Constant
        End Get
        Set(value As Menu)
            _mnu_Report_Constant = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for constant labels ('Konstanten-Etiketten'), paired with the constant-lists entry
    ''' above.
    ''' </summary>
    <Category("Global_Menu"),
        Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Konstanten-Etiketten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_LabelConstant As Menu
        Get
            Return _mnu_Report_LabelConstant
        End Get
        Set(value As Menu)
            _mnu_Report_LabelConstant = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for action lists ('Aktions-Listen') under print.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Aktions-Listen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_Action As Menu
        Get
            Return _mnu_Report_Action
        End Get
        Set(value As Menu)
            _mnu_Report_Action = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for document lists ('Beleg-Listen'). It is distinct from mnu_Report_Document, whose
    ''' description names the documents themselves.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Beleg-Listen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_DocumentReport As Menu
        Get
            Return _mnu_Report_DocumentReport
        End Get
        Set(value As Menu)
            _mnu_Report_DocumentReport = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for printing documents ('Belege'), as opposed to the document lists above.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Belege' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_Document As Menu
        Get
            Return _mnu_Report_Document
        End Get
        Set(value As Menu)
            _mnu_Report_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for document labels ('Beleg-Etiketten'), the third document-related print entry.
    ''' </summary>
    <Category("Global_Menu"),
        Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Beleg-Etiketten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_LabelDocument As Menu
        Get
            Return _mnu_Report_LabelDocument
        End Get
        Set(value As Menu)
            _mnu_Report_LabelDocument = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for dunning letters ('Mahnungen') under print.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Mahnungen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_DunningLetter As Menu
        Get
            Return _mnu_Report_DunningLetter
        End Get
        Set(value As Menu)
            _mnu_Report_DunningLetter = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for commission lists ('Provision-Listen').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Provision-Listen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_ProvisionReport As Menu
        Get
            Return _mnu_Report_ProvisionReport
        End Get
        Set(value As Menu)
            _mnu_Report_ProvisionReport = value
        End Set
    End Property

    ''' <summary>
    ''' The description calls this entry contract lists ('Vertragslisten') while the name says
    ''' MainAgreement. Callers must use the name.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Vertragslisten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_MainAgreement As Menu
        Get
            Return _mnu_Report_MainAgreement
        End Get
        Set(value As Menu)
            _mnu_Report_MainAgreement = value
        End Set
    End Property

    ''' <summary>
    ''' The description calls this entry appointment lists ('Terminlisten') while the name says
    ''' Meeting.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Terminlisten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_Meeting As Menu
        Get
            Return _mnu_Report_Meeting
        End Get
        Set(value As Menu)
            _mnu_Report_Meeting = value
        End Set
    End Property

    ''' <summary>
    ''' The description labels this entry 'Kassenabschlag'. The receipt entry
    ''' mnu_Report_CashRegister is a separate property with its own field.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Kassenabschlag' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_CashRegisterReport As Menu
        Get
            Return _mnu_Report_CashRegisterReport
        End Get
        Set(value As Menu)
            _mnu_Report_CashRegisterReport = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cash receipt ('Kassenbon'), the last print entry in this group.
    ''' </summary>
    <Category("Global_Menu"),
        Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Kassenbon' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Report_CashRegister As Menu
        Get
            Return _mnu_Report_CashRegister
        End Get
        Set(value As Menu)
            _mnu_Report_CashRegister = value
        End Set
    End Property

#End Region

#Region "mnu TextProcessing 1"

    ''' <summary>
    ''' Top-level text-processing menu caption ('Textverarbeitung').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Textverarbeitung' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_TextProcessing As Menu
        Get
            ' Returns the stored Menu as is. No translation or formatting happens here, despite
            ' the class being the English options.
            Return _mnu_TextProcessing
        End Get
        Set(value As Menu)
            _mnu_TextProcessing = value
        End Set
    End Property

    ''' <summary>
    ''' Submenu for passing master data to the mail-merge function ('Serienfunktion'), one level
    ''' below mnu_TextProcessing.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Textverarbeitung - Übergabe von Stamm-Daten an Serienfunktion' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_TextProcessing_Main As Menu
        Get
            Return _mnu_TextProcessing_Main
        End Get
        Set(value As Menu)
            _mnu_TextProcessing_Main = value
        End Set
    End Property

#End Region

#Region "mnu Newsletter"

    ''' <summary>
    ''' Top-level newsletter menu caption.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Newsletter As Menu
        Get
            Return _mnu_Newsletter
        End Get
        Set(value As Menu)
            _mnu_Newsletter = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the newsletter handover entry ('Übergabe'), directly under mnu_Newsletter.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter - Übergabe' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Newsletter_Main As Menu
        Get
            Return _mnu_Newsletter_Main
        End Get
        Set(value As Menu)
            _mnu_Newsletter_Main = value
        End Set
    End Property

    ''' <summary>
    ''' The deepest path in this group: the description runs Newsletter, then 'Änderungen
    ''' (Fortlaufend)', then newsletter dispatch for communication data. That puts this entry two
    ''' levels below mnu_Newsletter.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter - Änderungen (Fortlaufend) - Newsletterversand bei KommunikationsDaten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Newsletter_RunningChanges_NewsletterDistribution As Menu
        Get
            Return _mnu_Newsletter_RunningChanges_NewsletterDistribution
        End Get
        Set(value As Menu)
            _mnu_Newsletter_RunningChanges_NewsletterDistribution = value
        End Set
    End Property

#End Region

#Region "mnu Settings"

    ''' <summary>
    ''' Top-level settings caption ('Einstellungen'). The name uses BaseSetting for this group.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting As Menu
        Get
            ' Returns the field unchanged. An unassigned field gives its default value, so callers
            ' must handle that case themselves.
            Return _mnu_BaseSetting
        End Get
        Set(value As Menu)
            _mnu_BaseSetting = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the licence-data entry ('Lizenzdaten') under settings.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Lizenzdaten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Licence As Menu
        Get
            Return _mnu_BaseSetting_Licence
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the workflow entry under settings.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Workflow' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Workflow As Menu
        Get
            Return _mnu_BaseSetting_Workflow
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Workflow = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the constants parent under settings. The six Constant_* properties after it are
    ''' described as its submenus, while mnu_BaseSetting_ConstantSave is not.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant As Menu
        Get
            Return _mnu_BaseSetting_Constant
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for master-record types ('Stammsatz-Arten').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_MainTypes As Menu
        Get
            Return _mnu_BaseSetting_Constant_MainTypes
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_MainTypes = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for organisation types ('Organisations-Arten').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_OrganisationTypes As Menu
        Get
            Return _mnu_BaseSetting_Constant_OrganisationTypes
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_OrganisationTypes = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for general organisation data ('Organisation-Allgemein').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_OrganisationGeneral As Menu
        Get
            Return _mnu_BaseSetting_Constant_OrganisationGeneral
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_OrganisationGeneral = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for legal organisation data ('Organisation-Rechtlich'). The name says
    ''' Legitimate for this entry.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_OrganisationLegitimate As Menu
        Get
            Return _mnu_BaseSetting_Constant_OrganisationLegitimate
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_OrganisationLegitimate = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for geographic defaults ('Geo-Vorgaben').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Geo-Vorgaben' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_GeoDefault As Menu
        Get
            Return _mnu_BaseSetting_Constant_GeoDefault
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_GeoDefault = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for templates ('Vorlagen').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Vorlagen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_Templates As Menu
        Get
            Return _mnu_BaseSetting_Constant_Templates
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_Templates = value
        End Set
    End Property

    ''' <summary>
    ''' Constants submenu for CTI, the last child of mnu_BaseSetting_Constant.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - CTI' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_Constant_Cti As Menu
        Get
            Return _mnu_BaseSetting_Constant_Cti
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_Constant_Cti = value
        End Set
    End Property

    ''' <summary>
    ''' Although its name begins like the constants entries, the description places it directly
    ''' under settings as the entry for saving user settings in advance.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Vorabspeicherung der Benutzer-Einstellungen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_BaseSetting_ConstantSave As Menu
        Get
            ' Returns the field unchanged, like every getter in this class.
            Return _mnu_BaseSetting_ConstantSave
        End Get
        Set(value As Menu)
            _mnu_BaseSetting_ConstantSave = value
        End Set
    End Property

#End Region

#Region "mnu System"

    ''' <summary>
    ''' Top-level system menu caption ('System'), the last property in this partial class.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_System As Menu
        Get
            ' Returns the stored value with no lazy creation, so reading it never changes the
            ' field.
            Return _mnu_System
        End Get
        Set(value As Menu)
            ' Replaces the stored value outright. No other property's field changes as a result.
            _mnu_System = value
        End Set
    End Property

#End Region

#End Region

End Class

#End Region
