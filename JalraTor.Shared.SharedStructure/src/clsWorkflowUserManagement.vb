' Maps per-user workflow settings to SQL column lists and LEFT JOIN clauses, and makes deep copies
' of those settings. Each class pairs three methods: getSqlFieldsString lists its own
' settings-table columns, aliased as "prefix.column"; getSqlBlockFieldsString adds the columns of
' the joined A_Report and mail-template rows; getSqlBlockJoinString emits the joins. The join
' aliases must match the prefixes used in the block field list. Every emitted column ends in ", ",
' so the caller composing the SELECT must handle the final separator. The shown Clone methods
' build a fresh instance, copy value fields and store the Clone of each nested object, so a copy
' never shares a nested settings object with its source.
Imports JalraTor.[Shared].Misc
Imports JalraTor.[Shared].CopenSourceStyle
Imports JalraTor.[Shared].CopenSourceStyle.Win
Imports JalraTor.Invoicing.SharedStructure
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports JalraTor

Partial Public Class CSStructure

Partial Public Class clsWorkflowUserManagement
    Implements System.ICloneable

    ''' <summary>
    ''' Builds the select list of the settings row: the key, the owning user key, and for each of
    ''' five report lists its Start, RepIdKey, ProcessIn and Beschreibung columns, then
    ''' LetzteAusfuehrung. Each column is aliased to its own prefixed name in brackets, so with
    ''' prefix "m" the first entry is "m.HptUserKon_IdKey AS [m.HptUserKon_IdKey], " and the result
    ''' column keeps the dot inside its name. That makes 23 entries, every one ending with ", ",
    ''' including the last.
    ''' </summary>
    Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        ' prefix must equal the alias the settings table gets in the FROM clause, because every
        ' column here is qualified with it.
        sb.Append(prefix & ".HptUserKon_IdKey" & " AS [" & prefix & ".HptUserKon_IdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_HptUserIdKey" & " AS [" & prefix & ".HptUserKon_HptUserIdKey" & "], ")
        'OpenItemList
        sb.Append(prefix & ".HptUserKon_OffenePostenListe_Start" & " AS [" & prefix & ".HptUserKon_OffenePostenListe_Start" & "], ")
        ' This RepIdKey column is what getSqlBlockJoinString matches against A_Report.Rep_IdKey
        ' for the OpenItemList alias; the other four RepIdKey columns below pair with their own
        ' aliases the same way.
        sb.Append(prefix & ".HptUserKon_OffenePostenListe_RepIdKey" & " AS [" & prefix & ".HptUserKon_OffenePostenListe_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_OffenePostenListe_ProcessIn" & " AS [" & prefix & ".HptUserKon_OffenePostenListe_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_OffenePostenListe_Beschreibung" & " AS [" & prefix & ".HptUserKon_OffenePostenListe_Beschreibung" & "], ")
        'ItemList
        sb.Append(prefix & ".HptUserKon_PostenListe_Start" & " AS [" & prefix & ".HptUserKon_PostenListe_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_PostenListe_RepIdKey" & " AS [" & prefix & ".HptUserKon_PostenListe_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_PostenListe_ProcessIn" & " AS [" & prefix & ".HptUserKon_PostenListe_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_PostenListe_Beschreibung" & " AS [" & prefix & ".HptUserKon_PostenListe_Beschreibung" & "], ")
        'OutgoingInvoiceList
        sb.Append(prefix & ".HptUserKon_RechnungAusgangListe_Start" & " AS [" & prefix & ".HptUserKon_RechnungAusgangListe_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_RechnungAusgangListe_RepIdKey" & " AS [" & prefix & ".HptUserKon_RechnungAusgangListe_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_RechnungAusgangListe_ProcessIn" & " AS [" & prefix & ".HptUserKon_RechnungAusgangListe_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_RechnungAusgangListe_Beschreibung" & " AS [" & prefix & ".HptUserKon_RechnungAusgangListe_Beschreibung" & "], ")
        'CreditItemList
        sb.Append(prefix & ".HptUserKon_GutschriftAusgangListe_Start" & " AS [" & prefix & ".HptUserKon_GutschriftAusgangListe_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_GutschriftAusgangListe_RepIdKey" & " AS [" & prefix & ".HptUserKon_GutschriftAusgangListe_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_GutschriftAusgangListe_ProcessIn" & " AS [" & prefix & ".HptUserKon_GutschriftAusgangListe_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_GutschriftAusgangListe_Beschreibung" & " AS [" & prefix & ".HptUserKon_GutschriftAusgangListe_Beschreibung" & "], ")
        'IncomingPaymentList
        sb.Append(prefix & ".HptUserKon_ZahlungEingangListe_Start" & " AS [" & prefix & ".HptUserKon_ZahlungEingangListe_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_ZahlungEingangListe_RepIdKey" & " AS [" & prefix & ".HptUserKon_ZahlungEingangListe_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_ZahlungEingangListe_ProcessIn" & " AS [" & prefix & ".HptUserKon_ZahlungEingangListe_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_ZahlungEingangListe_Beschreibung" & " AS [" & prefix & ".HptUserKon_ZahlungEingangListe_Beschreibung" & "], ")
        sb.Append(prefix & ".HptUserKon_LetzteAusfuehrung" & " AS [" & prefix & ".HptUserKon_LetzteAusfuehrung" & "], ")
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Appends the report columns of the five joined A_Report aliases after the own columns. The
    ''' alias strings passed to clsReport here must match the aliases in getSqlBlockJoinString
    ''' exactly. If one side is renamed without the other, the query refers to an alias that does
    ''' not exist. The Boolean argument is False for all five here, while the dunning class passes
    ''' True.
    ''' </summary>
    Public Shared Function getSqlBlockFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        ' The own columns come first; because each part ends in ", ", the joined report columns
        ' can follow directly without an added separator.
        sb.Append(getSqlFieldsString(prefix))
        'OpenItemList
        sb.Append(clsReport.getSqlFieldsString("OpenItemList", False))
        'ItemList
        sb.Append(clsReport.getSqlFieldsString("ItemList", False))
        'OutgoingInvoiceList
        sb.Append(clsReport.getSqlFieldsString("OutgoingInvoiceList", False))
        'CreditItemList
        sb.Append(clsReport.getSqlFieldsString("CreditItemList", False))
        'IncomingPaymentList
        sb.Append(clsReport.getSqlFieldsString("IncomingPaymentList", False))
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Emits one LEFT JOIN per report list. LEFT keeps the settings row when no report key is set,
    ''' or when the matching report row has a LoeschDat value; in both cases that alias's columns
    ''' come back NULL. The ON clauses name the settings columns without a table qualifier, so no
    ''' other table in the final query may have a column of the same name.
    ''' </summary>
    Public Shared Function getSqlBlockJoinString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        'OpenItemList
        sb.Append("LEFT JOIN A_Report AS OpenItemList ON HptUserKon_OffenePostenListe_RepIdKey = OpenItemList.Rep_IdKey AND OpenItemList.LoeschDat IS NULL ")
        'ItemList
        sb.Append("LEFT JOIN A_Report AS ItemList ON HptUserKon_PostenListe_RepIdKey = ItemList.Rep_IdKey AND ItemList.LoeschDat IS NULL ")
        'OutgoingInvoiceList
        sb.Append("LEFT JOIN A_Report AS OutgoingInvoiceList ON HptUserKon_RechnungAusgangListe_RepIdKey = OutgoingInvoiceList.Rep_IdKey AND OutgoingInvoiceList.LoeschDat IS NULL ")
        'CreditItemList
        sb.Append("LEFT JOIN A_Report AS CreditItemList ON HptUserKon_GutschriftAusgangListe_RepIdKey = CreditItemList.Rep_IdKey AND CreditItemList.LoeschDat IS NULL ")
        'IncomingPaymentList
        sb.Append("LEFT JOIN A_Report AS IncomingPaymentList ON HptUserKon_ZahlungEingangListe_RepIdKey = IncomingPaymentList.Rep_IdKey AND IncomingPaymentList.LoeschDat IS NULL ")
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Name of the table the columns above belong to; the property has no declared type, so it
    ''' returns this string as Object.
    ''' </summary>
    ReadOnly Property dbTableName
        Get
            Return "C_HauptUserKonstantenVerwaltungAblauf"
        End Get
    End Property

    ''' <summary>
    ''' Primary key column; it is also the first column getSqlFieldsString lists.
    ''' </summary>
    ReadOnly Property dbPrimaryFieldName
        Get
            Return "HptUserKon_IdKey"
        End Get
    End Property

End Class

''' <summary>
''' Holds the settings of three dunning stages. Each stage has an amount threshold, a number of
''' days, a charge, two flags, a report, a mail report and a mail template. Stages 2 and 3 also hold
''' a day distance to the previous stage. The class also carries SQL builders for the matching
''' settings table.
''' </summary>
Public Class clsWorkflowUserDunning
    Implements System.ICloneable

    ''' <summary>
    ''' IdKey starts at -1 on a new instance, and Clone copies it unchanged, so a copy keeps the
    ''' source's key.
    ''' </summary>
    Public IdKey As Long = -1
    'Mahnstufe 1
    Public clsWorkflowUserDunning1 As clsWorkflowUserManagementReport = New clsWorkflowUserManagementReport
    'Mahnstufe 2
    Public clsWorkflowUserDunning2 As clsWorkflowUserManagementReport = New clsWorkflowUserManagementReport
    'Mahnstufe 3
    Public clsWorkflowUserDunning3 As clsWorkflowUserManagementReport = New clsWorkflowUserManagementReport

    'Mahnstufe 1
    Public Dunning1_VoucherAccountingGreaterLike As Decimal = Nothing
    ''' <summary>
    ''' Value fields set to Nothing start at their type's default: 0 for Integer and Decimal, False
    ''' for Boolean. A fresh instance therefore has zero days, zero charge and both flags off at
    ''' every stage.
    ''' </summary>
    Public Dunning1_TermExceededDays As Integer = Nothing
    Public Dunning1_DunningCharge As Decimal = Nothing
    Public Dunning1_AdditionalSelection As Boolean = Nothing
    Public Dunning1_WithDocumentCopy As Boolean = Nothing
    ''' <summary>
    ''' Each stage creates its own clsReport and clsMailTemplate instances here, so none of them is
    ''' Nothing on a fresh object; Clone depends on that, because it calls Clone on each one.
    ''' </summary>
    Public Dunning1_Report As clsReport = New clsReport
    Public Dunning1_MailReport As clsReport = New clsReport
    Public Dunning1_MailTemplate As clsMailTemplate = New clsMailTemplate
    'Mahnstufe 2
    Public Dunning2_VoucherAccountingGreaterLike As Decimal = Nothing
    Public Dunning2_TermExceededDays As Integer = Nothing
    Public Dunning2_DunningCharge As Decimal = Nothing
    ''' <summary>
    ''' Unlike the other numeric fields, the stage distances start at 7 rather than 0;
    ''' Dunning3_DunningDistance2to3 below does the same.
    ''' </summary>
    Public Dunning2_DunningDistance1to2 As Integer = 7
    Public Dunning2_AdditionalSelection As Boolean = Nothing
    Public Dunning2_WithDocumentCopy As Boolean = Nothing
    Public Dunning2_Report As clsReport = New clsReport
    Public Dunning2_MailReport As clsReport = New clsReport
    Public Dunning2_MailTemplate As clsMailTemplate = New clsMailTemplate
    'Mahnstufe 3
    Public Dunning3_VoucherAccountingGreaterLike As Decimal = Nothing
    Public Dunning3_TermExceededDays As Integer = Nothing
    Public Dunning3_DunningCharge As Decimal = Nothing
    Public Dunning3_DunningDistance2to3 As Integer = 7
    Public Dunning3_AdditionalSelection As Boolean = Nothing
    Public Dunning3_WithDocumentCopy As Boolean = Nothing
    Public Dunning3_Report As clsReport = New clsReport
    Public Dunning3_MailReport As clsReport = New clsReport
    Public Dunning3_MailTemplate As clsMailTemplate = New clsMailTemplate

    ''' <summary>
    ''' This list-wide report sits apart from the three stages and is deep-copied with them in
    ''' Clone.
    ''' </summary>
    Public clsReport_Dunning As clsReport = New clsReport

    ''' <summary>
    ''' Makes a deep copy: value fields are copied, and every nested object is replaced by its own
    ''' Clone, so editing a stage's report or template on the copy leaves the source untouched.
    ''' DirectCast throws InvalidCastException if a nested Clone returns another type. A nested
    ''' field set to Nothing makes this method throw NullReferenceException.
    ''' </summary>
    Public Function Clone() Implements System.ICloneable.Clone
        ' The new instance starts with all constructor defaults, including fresh nested objects,
        ' and each field is then overwritten. A field added to the class but not to this list
        ' would keep its default in the copy.
        Dim obj As New clsWorkflowUserDunning
        obj.IdKey = Me.IdKey
        obj.Dunning1_VoucherAccountingGreaterLike = Me.Dunning1_VoucherAccountingGreaterLike
        obj.Dunning1_TermExceededDays = Me.Dunning1_TermExceededDays
        obj.Dunning1_DunningCharge = Me.Dunning1_DunningCharge
        obj.Dunning1_AdditionalSelection = Me.Dunning1_AdditionalSelection
        obj.Dunning1_WithDocumentCopy = Me.Dunning1_WithDocumentCopy
        ' Without Clone, the copy and the source would share one clsReport, and changing it
        ' through either would show in both.
        obj.Dunning1_Report = DirectCast(Me.Dunning1_Report.Clone, clsReport)
        obj.Dunning1_MailReport = DirectCast(Me.Dunning1_MailReport.Clone, clsReport)
        obj.Dunning1_MailTemplate = DirectCast(Me.Dunning1_MailTemplate.Clone, clsMailTemplate)

        obj.Dunning2_VoucherAccountingGreaterLike = Me.Dunning2_VoucherAccountingGreaterLike
        obj.Dunning2_TermExceededDays = Me.Dunning2_TermExceededDays
        obj.Dunning2_DunningCharge = Me.Dunning2_DunningCharge
        obj.Dunning2_DunningDistance1to2 = Me.Dunning2_DunningDistance1to2
        obj.Dunning2_AdditionalSelection = Me.Dunning2_AdditionalSelection
        obj.Dunning2_WithDocumentCopy = Me.Dunning2_WithDocumentCopy
        obj.Dunning2_Report = DirectCast(Me.Dunning2_Report.Clone, clsReport)
        obj.Dunning2_MailReport = DirectCast(Me.Dunning2_MailReport.Clone, clsReport)
        obj.Dunning2_MailTemplate = DirectCast(Me.Dunning2_MailTemplate.Clone, clsMailTemplate)

        obj.Dunning3_VoucherAccountingGreaterLike = Me.Dunning3_VoucherAccountingGreaterLike
        obj.Dunning3_TermExceededDays = Me.Dunning3_TermExceededDays
        obj.Dunning3_DunningCharge = Me.Dunning3_DunningCharge
        obj.Dunning3_DunningDistance2to3 = Me.Dunning3_DunningDistance2to3
        obj.Dunning3_AdditionalSelection = Me.Dunning3_AdditionalSelection
        obj.Dunning3_WithDocumentCopy = Me.Dunning3_WithDocumentCopy
        obj.Dunning3_Report = DirectCast(Me.Dunning3_Report.Clone, clsReport)
        obj.Dunning3_MailReport = DirectCast(Me.Dunning3_MailReport.Clone, clsReport)
        obj.Dunning3_MailTemplate = DirectCast(Me.Dunning3_MailTemplate.Clone, clsMailTemplate)

        ' The three stage wrappers and the list report are cloned after the stage fields; each
        ' assignment is independent, so their order does not matter.
        obj.clsWorkflowUserDunning1 = DirectCast(Me.clsWorkflowUserDunning1.Clone, clsWorkflowUserManagementReport)
        obj.clsWorkflowUserDunning2 = DirectCast(Me.clsWorkflowUserDunning2.Clone, clsWorkflowUserManagementReport)
        obj.clsWorkflowUserDunning3 = DirectCast(Me.clsWorkflowUserDunning3.Clone, clsWorkflowUserManagementReport)
        obj.clsReport_Dunning = DirectCast(Me.clsReport_Dunning.Clone, clsReport)
        Return obj
    End Function

    ''' <summary>
    ''' For stages 1 to 3, lists the Start, RepIdKey, ProcessIn, Beschreibung, VorSelektion,
    ''' MitRgKopie, MailRepIdKey and MailMailTxtIdKey columns. It then lists Kosten, Frist and OPSum
    ''' for each stage, a distance column for stages 2 and 3, and finally Mahnliste_RepIdKey. That
    ''' is 2 + 24 + 11 + 1 = 38 entries, each aliased to its prefixed name and ending in ", ".
    ''' </summary>
    Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        sb.Append(prefix & ".HptUserKon_IdKey" & " AS [" & prefix & ".HptUserKon_IdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_HptUserIdKey" & " AS [" & prefix & ".HptUserKon_HptUserIdKey" & "], ")
        'Mahnung1
        sb.Append(prefix & ".HptUserKon_Mahnung1_Start" & " AS [" & prefix & ".HptUserKon_Mahnung1_Start" & "], ")
        ' RepIdKey, MailRepIdKey and MailMailTxtIdKey of each stage are the columns
        ' getSqlBlockJoinString joins on, for the stage report, the mail report and the mail
        ' template.
        sb.Append(prefix & ".HptUserKon_Mahnung1_RepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung1_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_ProcessIn" & " AS [" & prefix & ".HptUserKon_Mahnung1_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_Beschreibung" & " AS [" & prefix & ".HptUserKon_Mahnung1_Beschreibung" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_VorSelektion" & " AS [" & prefix & ".HptUserKon_Mahnung1_VorSelektion" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_MitRgKopie" & " AS [" & prefix & ".HptUserKon_Mahnung1_MitRgKopie" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_MailRepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung1_MailRepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_MailMailTxtIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung1_MailMailTxtIdKey" & "], ")
        'Mahnung2
        sb.Append(prefix & ".HptUserKon_Mahnung2_Start" & " AS [" & prefix & ".HptUserKon_Mahnung2_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_RepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung2_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_ProcessIn" & " AS [" & prefix & ".HptUserKon_Mahnung2_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_Beschreibung" & " AS [" & prefix & ".HptUserKon_Mahnung2_Beschreibung" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_VorSelektion" & " AS [" & prefix & ".HptUserKon_Mahnung2_VorSelektion" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_MitRgKopie" & " AS [" & prefix & ".HptUserKon_Mahnung2_MitRgKopie" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_MailRepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung2_MailRepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_MailMailTxtIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung2_MailMailTxtIdKey" & "], ")
        'Mahnung3
        sb.Append(prefix & ".HptUserKon_Mahnung3_Start" & " AS [" & prefix & ".HptUserKon_Mahnung3_Start" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_RepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung3_RepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_ProcessIn" & " AS [" & prefix & ".HptUserKon_Mahnung3_ProcessIn" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_Beschreibung" & " AS [" & prefix & ".HptUserKon_Mahnung3_Beschreibung" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_VorSelektion" & " AS [" & prefix & ".HptUserKon_Mahnung3_VorSelektion" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_MitRgKopie" & " AS [" & prefix & ".HptUserKon_Mahnung3_MitRgKopie" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_MailRepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung3_MailRepIdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_MailMailTxtIdKey" & " AS [" & prefix & ".HptUserKon_Mahnung3_MailMailTxtIdKey" & "], ")

        ' Charge, deadline and OPSum columns are grouped after all three stages rather than inside
        ' each stage's block; any reader that goes by alias names is unaffected by this order.
        sb.Append(prefix & ".HptUserKon_Mahnung1_Kosten" & " AS [" & prefix & ".HptUserKon_Mahnung1_Kosten" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_Frist" & " AS [" & prefix & ".HptUserKon_Mahnung1_Frist" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung1_OPSum" & " AS [" & prefix & ".HptUserKon_Mahnung1_OPSum" & "], ")
        'Mahnung2
        sb.Append(prefix & ".HptUserKon_Mahnung2_Kosten" & " AS [" & prefix & ".HptUserKon_Mahnung2_Kosten" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_Frist" & " AS [" & prefix & ".HptUserKon_Mahnung2_Frist" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung2_OPSum" & " AS [" & prefix & ".HptUserKon_Mahnung2_OPSum" & "], ")
        ' Only stages 2 and 3 have a distance column, matching the two distance fields of the
        ' class.
        sb.Append(prefix & ".HptUserKon_Mahnung2_DistanzTgZw1und2" & " AS [" & prefix & ".HptUserKon_Mahnung2_DistanzTgZw1und2" & "], ")
        'Mahnung3
        sb.Append(prefix & ".HptUserKon_Mahnung3_Kosten" & " AS [" & prefix & ".HptUserKon_Mahnung3_Kosten" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_Frist" & " AS [" & prefix & ".HptUserKon_Mahnung3_Frist" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_OPSum" & " AS [" & prefix & ".HptUserKon_Mahnung3_OPSum" & "], ")
        sb.Append(prefix & ".HptUserKon_Mahnung3_DistanzTgZw2und3" & " AS [" & prefix & ".HptUserKon_Mahnung3_DistanzTgZw2und3" & "], ")

        'Liste aller Mahnungen
        sb.Append(prefix & ".HptUserKon_Mahnliste_RepIdKey" & " AS [" & prefix & ".HptUserKon_Mahnliste_RepIdKey" & "], ")
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Adds the columns of ten joined rows: three stage reports, three mail reports, three mail
    ''' templates and the list report. Each uses the alias that getSqlBlockJoinString gives its
    ''' join. Report columns come from clsReport with True. Mail-template columns come from
    ''' clsMailTemplate's block variant with False, which pairs with getSqlBlockCompleteJoinString
    ''' in the join builder.
    ''' </summary>
    Public Shared Function getSqlBlockFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        ' The own columns come first, and since every part ends in ", " the joined columns can
        ' follow directly.
        sb.Append(getSqlFieldsString(prefix))
        'Mahnung1
        sb.Append(clsReport.getSqlFieldsString("Mahnung1", True))
        'Mahnung2
        sb.Append(clsReport.getSqlFieldsString("Mahnung2", True))
        'Mahnung3
        sb.Append(clsReport.getSqlFieldsString("Mahnung3", True))

        'Mahnung1MailRep
        sb.Append(clsReport.getSqlFieldsString("Mahnung1MailRep", True))
        'Mahnung2MailRep
        sb.Append(clsReport.getSqlFieldsString("Mahnung2MailRep", True))
        'Mahnung3MailRep
        sb.Append(clsReport.getSqlFieldsString("Mahnung3MailRep", True))

        'Mahnung1MailTxt
        sb.Append(clsMailTemplate.getSqlBlockFieldsString("Mahnung1MailTxt", False))
        'Mahnung2MailTxt
        sb.Append(clsMailTemplate.getSqlBlockFieldsString("Mahnung2MailTxt", False))
        'Mahnung3MailTxt
        sb.Append(clsMailTemplate.getSqlBlockFieldsString("Mahnung3MailTxt", False))

        'Mahnliste
        sb.Append(clsReport.getSqlFieldsString("Mahnliste", True))
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Emits seven A_Report joins (three stage reports, three mail reports and the list report),
    ''' each on a report key column and excluding rows with a LoeschDat value. It also emits three
    ''' mail-template joins, which clsMailTemplate builds from the alias and the unqualified
    ''' settings column that holds the template key. LEFT keeps the settings row when a key is empty
    ''' or no live row matches, leaving that alias's columns NULL.
    ''' </summary>
    Public Shared Function getSqlBlockJoinString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        'Mahnung1
        sb.Append("LEFT JOIN A_Report AS Mahnung1 ON HptUserKon_Mahnung1_RepIdKey = Mahnung1.Rep_IdKey AND Mahnung1.LoeschDat IS NULL ")
        'Mahnung2
        sb.Append("LEFT JOIN A_Report AS Mahnung2 ON HptUserKon_Mahnung2_RepIdKey = Mahnung2.Rep_IdKey AND Mahnung2.LoeschDat IS NULL ")
        'Mahnung3
        sb.Append("LEFT JOIN A_Report AS Mahnung3 ON HptUserKon_Mahnung3_RepIdKey = Mahnung3.Rep_IdKey AND Mahnung3.LoeschDat IS NULL ")

        'Mahnung1MailRep
        sb.Append("LEFT JOIN A_Report AS Mahnung1MailRep ON HptUserKon_Mahnung1_MailRepIdKey = Mahnung1MailRep.Rep_IdKey AND Mahnung1MailRep.LoeschDat IS NULL ")
        'Mahnung2MailRep
        sb.Append("LEFT JOIN A_Report AS Mahnung2MailRep ON HptUserKon_Mahnung2_MailRepIdKey = Mahnung2MailRep.Rep_IdKey AND Mahnung2MailRep.LoeschDat IS NULL ")
        'Mahnung3MailRep
        sb.Append("LEFT JOIN A_Report AS Mahnung3MailRep ON HptUserKon_Mahnung3_MailRepIdKey = Mahnung3MailRep.Rep_IdKey AND Mahnung3MailRep.LoeschDat IS NULL ")

        'Mahnung1MailTxt
        sb.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Mahnung1MailTxt", "HptUserKon_Mahnung1_MailMailTxtIdKey", False))
        'Mahnung2MailTxt
        sb.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Mahnung2MailTxt", "HptUserKon_Mahnung2_MailMailTxtIdKey", False))
        'Mahnung3MailTxt
        sb.Append(clsMailTemplate.getSqlBlockCompleteJoinString("Mahnung3MailTxt", "HptUserKon_Mahnung3_MailMailTxtIdKey", False))

        'Mahnliste
        sb.Append("LEFT JOIN A_Report AS Mahnliste ON HptUserKon_Mahnliste_RepIdKey = Mahnliste.Rep_IdKey AND Mahnliste.LoeschDat IS NULL ")
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Name of the dunning settings table; like the other table properties it is untyped and
    ''' returns Object.
    ''' </summary>
    ReadOnly Property dbTableName
        Get
            Return "C_HauptUserKonstantenMahnlauf"
        End Get
    End Property

    ''' <summary>
    ''' Same primary key column name as the other settings tables; getSqlFieldsString lists it
    ''' first.
    ''' </summary>
    ReadOnly Property dbPrimaryFieldName
        Get
            Return "HptUserKon_IdKey"
        End Get
    End Property

End Class

''' <summary>
''' Holds a single meeting-related flag plus the key, with SQL builders that need no joins.
''' </summary>
Public Class clsWorkflowUserMeeting
    Implements System.ICloneable

    Public IdKey As Long = -1
    ''' <summary>
    ''' AutoRefresh defaults to True, unlike the Boolean fields set to Nothing elsewhere in this
    ''' file; Clone copies it.
    ''' </summary>
    Public AutoRefresh As Boolean = True
    Public Function Clone() Implements System.ICloneable.Clone
        Dim obj As New clsWorkflowUserMeeting
        obj.IdKey = Me.IdKey
        obj.AutoRefresh = Me.AutoRefresh
        Return obj
    End Function

    ''' <summary>
    ''' Emits three columns, key, user key and SofortAktualisieren, each aliased to its prefixed
    ''' name and ending in ", ".
    ''' </summary>
    Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        sb.Append(prefix & ".HptUserKon_IdKey" & " AS [" & prefix & ".HptUserKon_IdKey" & "], ")
        sb.Append(prefix & ".HptUserKon_HptUserIdKey" & " AS [" & prefix & ".HptUserKon_HptUserIdKey" & "], ")

        sb.Append(prefix & ".HptUserKon_SofortAktualisieren" & " AS [" & prefix & ".HptUserKon_SofortAktualisieren" & "], ")

        Return sb.ToString
    End Function

    ''' <summary>
    ''' There are no joined tables, so the block list is exactly the output of getSqlFieldsString.
    ''' </summary>
    Public Shared Function getSqlBlockFieldsString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        sb.Append(getSqlFieldsString(prefix))
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Returns an empty string; appending it to a query adds no join, so callers can treat this
    ''' class like the others.
    ''' </summary>
    Public Shared Function getSqlBlockJoinString(ByVal prefix As String) As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Return sb.ToString
    End Function

    ReadOnly Property dbTableName
        Get
            ' Name of the table holding the meeting settings row.
            Return "C_HauptUserKonstantenTermin"
        End Get
    End Property

    ReadOnly Property dbPrimaryFieldName
        Get
            Return "HptUserKon_IdKey"
        End Get
    End Property

End Class

''' <summary>
''' Pairs a report selection with a check flag and a description. The dunning class holds three of
''' these, one per stage, and deep-copies them.
''' </summary>
Public Class clsWorkflowUserManagementReport
    Implements System.ICloneable

    ''' <summary>
    ''' check starts False and Description starts empty, so a fresh wrapper is unchecked with no
    ''' text.
    ''' </summary>
    Public check As Boolean = False
    Public clsReportSelection As clsReportSelection = New clsReportSelection
    Public Description As String = ""
    'Sonstige Kommentare zum Bericht und seiner Durchführung 

    Public Function Clone() Implements System.ICloneable.Clone
        Dim obj As New clsWorkflowUserManagementReport
        obj.check = Me.check
        ' The Object returned by Clone is converted implicitly rather than through DirectCast; a
        ' run-time conversion error occurs if it is not a clsReportSelection.
        obj.clsReportSelection = Me.clsReportSelection.Clone
        ' Strings are immutable, so copying the reference behaves like a copy.
        obj.Description = Me.Description
        Return obj
    End Function

End Class

Partial Public Class clsWorkflowUserInvoicing
    Implements System.ICloneable
    ''' <summary>
    ''' IdKey starts at -1 on a new instance and is carried over unchanged by Clone.
    ''' </summary>
    Public IdKey As Long = -1
    ''' <summary>
    ''' LastExecute is an object rather than a value, so Clone stores its Clone to keep the copy's
    ''' date independent of the source.
    ''' </summary>
    Public LastExecute As New clsCSDate
    ''' <summary>
    ''' Invoices and credits each have four output channels: Post and ePost share the
    ''' clsWorkflowUserInvoicingReport type, while Mail and EDI use their own types.
    ''' </summary>
    Public clsWorkflowUserInvoicingReport_Post As New clsWorkflowUserInvoicingReport
    Public clsWorkflowUserInvoicingReport_ePost As New clsWorkflowUserInvoicingReport
    Public clsWorkflowUserInvoicingReport_Mail As New clsWorkflowUserInvoicingMail
    Public clsWorkflowUserInvoicingReport_EDI As New clsWorkflowUserInvoicingEdi

    Public clsWorkflowUserCreditReport_Post As New clsWorkflowUserInvoicingReport
    Public clsWorkflowUserCreditReport_ePost As New clsWorkflowUserInvoicingReport
    Public clsWorkflowUserCreditReport_Mail As New clsWorkflowUserInvoicingMail
    Public clsWorkflowUserCreditReport_EDI As New clsWorkflowUserInvoicingEdi

    ''' <summary>
    ''' Copies all ten fields. IdKey is copied by value; LastExecute and the eight channel objects
    ''' are replaced by their own Clones, so changing a channel on the copy does not change the
    ''' source. DirectCast throws if a channel's Clone returns a different type, and a channel field
    ''' set to Nothing makes this method throw NullReferenceException.
    ''' </summary>
    Public Function Clone() Implements System.ICloneable.Clone
        Dim obj As New clsWorkflowUserInvoicing
        obj.IdKey = Me.IdKey
        obj.LastExecute = Me.LastExecute.Clone
        obj.clsWorkflowUserInvoicingReport_Post = DirectCast(Me.clsWorkflowUserInvoicingReport_Post.Clone, clsWorkflowUserInvoicingReport)
        obj.clsWorkflowUserInvoicingReport_ePost = DirectCast(Me.clsWorkflowUserInvoicingReport_ePost.Clone, clsWorkflowUserInvoicingReport)
        obj.clsWorkflowUserInvoicingReport_Mail = DirectCast(Me.clsWorkflowUserInvoicingReport_Mail.Clone, clsWorkflowUserInvoicingMail)
        obj.clsWorkflowUserInvoicingReport_EDI = DirectCast(Me.clsWorkflowUserInvoicingReport_EDI.Clone, clsWorkflowUserInvoicingEdi)

        obj.clsWorkflowUserCreditReport_Post = DirectCast(Me.clsWorkflowUserCreditReport_Post.Clone, clsWorkflowUserInvoicingReport)
        obj.clsWorkflowUserCreditReport_ePost = DirectCast(Me.clsWorkflowUserCreditReport_ePost.Clone, clsWorkflowUserInvoicingReport)
        obj.clsWorkflowUserCreditReport_Mail = DirectCast(Me.clsWorkflowUserCreditReport_Mail.Clone, clsWorkflowUserInvoicingMail)
        obj.clsWorkflowUserCreditReport_EDI = DirectCast(Me.clsWorkflowUserCreditReport_EDI.Clone, clsWorkflowUserInvoicingEdi)
        Return obj
    End Function
End Class

End Class
