' Holds the display captions for list-view headings and columns in the agreement area: the
' internet sub-domain and sub-user lists, the agreement search results, and the internet package
' items. Every member is an overridable property tagged with the "Main_Agreement" category and a
' description, so a property grid groups them under one heading and shows the description as help
' text. Some properties pass through to explicitly named private fields and the rest are
' auto-implemented. The values are stored text only; nothing here validates, formats or links one
' caption to another, so each is read and written on its own.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The getter and setter only pass through to a named backing field. Code elsewhere in the
    ''' class that uses that field directly skips any override a derived class adds to this
    ''' property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-Domain - Sub-Domain Ip-Adresse' an."
    )>
    Public Overridable Property _
        ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainIp_1Normal As String
        Get
            ' The field is returned as it stands, so this gives Nothing until something assigns
            ' it. An empty string also comes back unchanged.
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainIp_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored without trimming, checks or change notification. Null and empty
            ' strings are kept as given, and the last write wins.
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainIp_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is an auto-implemented property, so VB creates a hidden backing field for it and the
    ''' value starts as Nothing. Its Content serialization setting tells designer serialization to
    ''' write out the property's contents rather than treat it as a plain reference.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Internet - Sub-Domain - Art' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SubDomain_Type As String

    ''' <summary>
    ''' This is one of five sub-domain column captions, together with type, work type, TTL and SSL.
    ''' Each has its own storage, so changing one never renames the others.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Internet - Sub-Domain - Priorität' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SubDomain_Priority As String

    ''' <summary>
    ''' Like the other columns, this caption has no initializer. The column heading stays Nothing
    ''' until a language instance or a derived class supplies text.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Internet - Sub-Domain - Bearbeitung' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SubDomain_WorkType As String

    ''' <summary>
    ''' Only the heading text for the TTL column lives here. No time value is parsed, stored or
    ''' formatted by this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Internet - Sub-Domain - TTL' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SubDomain_TTL As String

    ''' <summary>
    ''' Like the TTL column, this holds heading text only. Whether a sub-domain uses SSL is not kept
    ''' here.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Internet - Sub-Domain - SSL' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SubDomain_SSL As String

    ''' <summary>
    ''' This follows the same pass-through pattern as the sub-domain IP headline. It reads and
    ''' writes its own named private field, so the two headlines are independent.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-Domain - Sub-Domain als eigene Seite behandeln' an."
    )>
    Public Overridable Property _
        ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainAsOwnSide_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainAsOwnSide_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubDomainAsOwnSide_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of three sub-user headlines: account, password and authority. Each is
    ''' backed by a separate named private field.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-User - Account' an."
    )>
    Public Overridable Property _
        ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Account_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Account_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Account_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This stores only the heading text shown above the password column. No password value passes
    ''' through this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-User - Passwort' an."
    )>
    Public Overridable Property _
        ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Password_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Password_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Password_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks or applies permissions. The property holds just the caption for the
    ''' authority heading.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Überschrift für List-View Elemente im Bereich 'VertragsDaten - Internet - Sub-User - Berechtigung' an."
    )>
    Public Overridable Property _
        ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Authority_1Normal As String
        Get
            Return ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Authority_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainAgreement_CsInternetSubDomain_SubUser_Authority_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agreement search-result columns start here, running from agreement number through to
    ''' sign date. Each is a separate auto-property whose caption starts as Nothing.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag-Nummer' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgreementNumber As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag-Name' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgreementName As String

    ''' <summary>
    ''' The additional-name caption is independent of the name caption above. Setting one leaves the
    ''' other as it was.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag-Zusatzname' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgreementAdditionalName As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag-Info' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgreementInfo As String

    ''' <summary>
    ''' This caption is for the start-date column. Date formatting of the cell values is not handled
    ''' by this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Start-Datum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_StartDate As String

    ''' <summary>
    ''' The descriptions of both this property and SignDate refer to the date the agreement was
    ''' concluded. They are separate properties, so assigning one does not fill in the other.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Datum des Vertrag-Abschluss' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Sign As String

    ''' <summary>
    ''' The notice-period caption is plain text. No period value or unit is kept with it.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Kündigungsfrist' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_QuitPeriod As String

    ''' <summary>
    ''' The expected end date and the actual end date below have separate captions. A language that
    ''' sets only one leaves the other column heading as Nothing.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - voraussichtliches End-Datum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_ExpectedEndDate As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - End-Datum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_EndDate As String

    ''' <summary>
    ''' This and QuitDate form a pair: one caption is for the cancelled flag and the other for the
    ''' cancellation date. Each must be set on its own.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag gekündigt' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Quit As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Kündigungsdatum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_QuitDate As String

    ''' <summary>
    ''' The billing-mode and agreement-mode captions are unrelated strings. Renaming either property
    ''' changes the name that designer-serialized code refers to.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Rechnungsmodus' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_BillingMode As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertragsmodus' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgreementMode As String

    ''' <summary>
    ''' The object column caption is stored here as given, with no lookup behind it.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Objekt' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Object As String

    ''' <summary>
    ''' The agent, agent commission and scheduler captions form three neighbouring columns. Each
    ''' property keeps its own text.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertreter' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Agent As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertreterprovision' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgentProvision As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Terminierer' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AgentToShedule As String

    ''' <summary>
    ''' This caption is for the payment-type column and is kept as written.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Zahlung-Art' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_PaymentPractice As String

    ''' <summary>
    ''' The lock columns span this property through LockInfoOther: lock flag, date, user, reason and
    ''' info. They are five independent captions, so none of them implies the others are set.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag gesperrt' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Lock As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Sperrdatum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_LockDate As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag gesperrt von Benutzer' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_LockUser As String

    ''' <summary>
    ''' Reason and other info are separate lock columns. Each is filled from its own property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Sperr-Grund' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_LockInfoGround As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Sperr-Info' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_LockInfoOther As String

    ''' <summary>
    ''' Here the position-count and article-count captions are text only. No counting happens in
    ''' this property.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Anzahl der Positionen' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_CountPosition As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Anzahl der Artikel' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_CountArticle As String

    ''' <summary>
    ''' The total, discount total and net total are column headings only. Nothing here computes a
    ''' sum or ties the three values together.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Vertrag-Summe' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_Sum As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Rabatt-Summe' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_AllowanceSum As String

    ''' <summary>
    ''' The net-total caption has no link to the two sum captions above. Each must be translated
    ''' separately.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Netto-Summe' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_NetSum As String

    ''' <summary>
    ''' The send-start and send-end captions are independent. Changing one does not adjust the
    ''' other.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Sendeanfang' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SendDateStart As String

    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Sendeende' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SendDateEnd As String

    ''' <summary>
    ''' This caption belongs to the column shown under the name MBA. Like the other captions, it is
    ''' kept as plain text.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Mitbewerber Ausschuss' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_MBA As String

    ''' <summary>
    ''' The description of this property names the same concept as Sign above. This one still needs
    ''' its own value, or its heading stays Nothing.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Suche - Vertrag - Abschluss-Datum' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Agreement_SignDate As String

    ''' <summary>
    ''' Unlike the String captions above, this and the next two properties are typed Text. Callers
    ''' therefore work through that type rather than assigning a plain string, and the value stays
    ''' at the Text type's default until assigned.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des ListView-Item für 'CS - Vertrag - Internet - Erstellung - Paket I / Business HP (jetzigen CMS-Neu)' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket1 As Text

    ''' <summary>
    ''' This is the second of the three package items. It matches package II in its description and
    ''' sits between CSPacket1 and CSPacket3.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des ListView-Item für 'CS - Vertrag - Internet - Erstellung - Paket II / Agentur HP' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket2 As Text

    ''' <summary>
    ''' This is the third package item, tied to package III by its description. Adding a further
    ''' package means adding a new property here, because these items are separate properties and
    ''' not a list.
    ''' </summary>
    <Category("Main_Agreement")>
    <Description(
        "Hier geben Sie die Beschriftung des ListView-Item für 'CS - Vertrag - Internet - Erstellung - Paket III / eigener Server' ein."
    )>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property _
        lsv_itm_CS_Main_Agreement_Internet_ConstructedBy_CSPacket3 As Text

End Class
