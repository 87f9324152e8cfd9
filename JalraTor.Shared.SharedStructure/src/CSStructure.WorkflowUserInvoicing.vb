' Holds the settings and option types for the per-user invoicing workflow and its search filters,
' all nested in CSStructure. clsWorkflowUserInvoicing builds SQL text for one settings row: a
' select list of its columns, plus report and mail-template columns and the LEFT JOINs that supply
' them. getSqlBlockFieldsString and getSqlBlockJoinString must go into the same query, because the
' fixed aliases (Rg_Post, Gut_Mail and so on) that the first one selects from are only defined by
' the second. The other classes hold option values and copy themselves through Clone, cloning
' nested objects so a copy can be edited on its own. The search-filter classes also expose
' read-only properties that feed a column name and one clsSQLSelectDefinition into a shared
' CSStructure helper and return its SQL string.
Partial Public Class CSStructure

#Region "clsWorkflowUser..."
    Partial Public Class clsWorkflowUserInvoicing
        Implements ICloneable

        ''' <summary>
        ''' Aliases every column as "prefix.column" inside brackets, so a reader can find each value
        ''' by its qualified name even when other tables in the query have similar columns. With
        ''' prefix "X" the first entry is "X.HptUserKon_IdKey AS [X.HptUserKon_IdKey], ". The prefix
        ''' is inserted verbatim, so it must be the alias or table name used in the FROM clause.
        ''' Every entry ends with ", ", including the last, so callers must append more fields or
        ''' strip the trailing comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim result As New System.Text.StringBuilder
            result.Append(prefix + ".HptUserKon_IdKey AS [" + prefix + ".HptUserKon_IdKey], ")
            result.Append(prefix + ".HptUserKon_HptUserIdKey AS [" + prefix + ".HptUserKon_HptUserIdKey], ")
            ' The Rg columns come in four sub-groups of parallel suffixes: Post and ePost each
            ' have Start, RepIdKey, ProcessIn, Beschreibung, Druckdatum and Zeitraum. Mail
            ' replaces ProcessIn with MailTxtIdKey, and EDI has Verzeichnis instead of RepIdKey
            ' and ProcessIn.
            result.Append(prefix + ".HptUserKon_Rg_Post_Start AS [" + prefix + ".HptUserKon_Rg_Post_Start], ")
            result.Append(prefix + ".HptUserKon_Rg_Post_RepIdKey AS [" + prefix + ".HptUserKon_Rg_Post_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Rg_Post_ProcessIn AS [" + prefix + ".HptUserKon_Rg_Post_ProcessIn], ")
            result.Append(prefix + ".HptUserKon_Rg_Post_Beschreibung AS [" + prefix + ".HptUserKon_Rg_Post_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Rg_Post_Druckdatum AS [" + prefix + ".HptUserKon_Rg_Post_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Rg_Post_Zeitraum AS [" + prefix + ".HptUserKon_Rg_Post_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_Start AS [" + prefix + ".HptUserKon_Rg_ePost_Start], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_RepIdKey AS [" + prefix + ".HptUserKon_Rg_ePost_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_ProcessIn AS [" + prefix + ".HptUserKon_Rg_ePost_ProcessIn], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_Beschreibung AS [" + prefix + ".HptUserKon_Rg_ePost_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_Druckdatum AS [" + prefix + ".HptUserKon_Rg_ePost_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Rg_ePost_Zeitraum AS [" + prefix + ".HptUserKon_Rg_ePost_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_Start AS [" + prefix + ".HptUserKon_Rg_Mail_Start], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_RepIdKey AS [" + prefix + ".HptUserKon_Rg_Mail_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_Beschreibung AS [" + prefix + ".HptUserKon_Rg_Mail_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_MailTxtIdKey AS [" + prefix + ".HptUserKon_Rg_Mail_MailTxtIdKey], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_Druckdatum AS [" + prefix + ".HptUserKon_Rg_Mail_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Rg_Mail_Zeitraum AS [" + prefix + ".HptUserKon_Rg_Mail_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Rg_EDI_Start AS [" + prefix + ".HptUserKon_Rg_EDI_Start], ")
            result.Append(prefix + ".HptUserKon_Rg_EDI_Beschreibung AS [" + prefix + ".HptUserKon_Rg_EDI_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Rg_EDI_Verzeichnis AS [" + prefix + ".HptUserKon_Rg_EDI_Verzeichnis], ")
            result.Append(prefix + ".HptUserKon_Rg_EDI_Druckdatum AS [" + prefix + ".HptUserKon_Rg_EDI_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Rg_EDI_Zeitraum AS [" + prefix + ".HptUserKon_Rg_EDI_Zeitraum], ")
            ' The Gut block repeats the Rg layout with the same suffixes in the same order. A
            ' column added to one block usually needs a matching entry here and in the join
            ' string.
            result.Append(prefix + ".HptUserKon_Gut_Post_Start AS [" + prefix + ".HptUserKon_Gut_Post_Start], ")
            result.Append(prefix + ".HptUserKon_Gut_Post_RepIdKey AS [" + prefix + ".HptUserKon_Gut_Post_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Gut_Post_ProcessIn AS [" + prefix + ".HptUserKon_Gut_Post_ProcessIn], ")
            result.Append(prefix + ".HptUserKon_Gut_Post_Beschreibung AS [" + prefix + ".HptUserKon_Gut_Post_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Gut_Post_Druckdatum AS [" + prefix + ".HptUserKon_Gut_Post_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Gut_Post_Zeitraum AS [" + prefix + ".HptUserKon_Gut_Post_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_Start AS [" + prefix + ".HptUserKon_Gut_ePost_Start], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_RepIdKey AS [" + prefix + ".HptUserKon_Gut_ePost_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_ProcessIn AS [" + prefix + ".HptUserKon_Gut_ePost_ProcessIn], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_Beschreibung AS [" + prefix + ".HptUserKon_Gut_ePost_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_Druckdatum AS [" + prefix + ".HptUserKon_Gut_ePost_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Gut_ePost_Zeitraum AS [" + prefix + ".HptUserKon_Gut_ePost_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_Start AS [" + prefix + ".HptUserKon_Gut_Mail_Start], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_RepIdKey AS [" + prefix + ".HptUserKon_Gut_Mail_RepIdKey], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_Beschreibung AS [" + prefix + ".HptUserKon_Gut_Mail_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_MailTxtIdKey AS [" + prefix + ".HptUserKon_Gut_Mail_MailTxtIdKey], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_Druckdatum AS [" + prefix + ".HptUserKon_Gut_Mail_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Gut_Mail_Zeitraum AS [" + prefix + ".HptUserKon_Gut_Mail_Zeitraum], ")
            result.Append(prefix + ".HptUserKon_Gut_EDI_Start AS [" + prefix + ".HptUserKon_Gut_EDI_Start], ")
            result.Append(prefix + ".HptUserKon_Gut_EDI_Beschreibung AS [" + prefix + ".HptUserKon_Gut_EDI_Beschreibung], ")
            result.Append(prefix + ".HptUserKon_Gut_EDI_Verzeichnis AS [" + prefix + ".HptUserKon_Gut_EDI_Verzeichnis], ")
            result.Append(prefix + ".HptUserKon_Gut_EDI_Druckdatum AS [" + prefix + ".HptUserKon_Gut_EDI_Druckdatum], ")
            result.Append(prefix + ".HptUserKon_Gut_EDI_Zeitraum AS [" + prefix + ".HptUserKon_Gut_EDI_Zeitraum], ")
            ' This last entry also ends in a comma, which lets getSqlBlockFieldsString append the
            ' report and template field lists straight after it.
            result.Append(prefix + ".HptUserKon_LetzteAusfuehrung AS [" + prefix + ".HptUserKon_LetzteAusfuehrung], ")
            Return result.ToString
        End Function

        ''' <summary>
        ''' Combines the settings row's own columns with the columns of every report and mail
        ''' template it points to. The aliases passed here are fixed and do not depend on prefix.
        ''' They must match the aliases created in getSqlBlockJoinString, or the query will refer to
        ''' undefined tables. The True and False flags are passed through unchanged to the helpers.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String) As String
            Dim result As New System.Text.StringBuilder
            result.Append(getSqlFieldsString(prefix))

            ' Only Post, ePost and Mail carry a RepIdKey, so only these get report columns. EDI
            ' has no report reference and adds nothing here.
            result.Append(CSStructure.clsReport.getSqlFieldsString("Rg_Post", True))
            result.Append(CSStructure.clsReport.getSqlFieldsString("Rg_ePost", True))
            result.Append(CSStructure.clsReport.getSqlFieldsString("Rg_Mail", True))
            ' The mail template comes through its own helper and uses the alias that
            ' getSqlBlockJoinString gives to the MailTxtIdKey join.
            result.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("Rg_MailTxt", False))

            result.Append(CSStructure.clsReport.getSqlFieldsString("Gut_Post", True))
            result.Append(CSStructure.clsReport.getSqlFieldsString("Gut_ePost", True))
            result.Append(CSStructure.clsReport.getSqlFieldsString("Gut_Mail", True))
            result.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("Gut_MailTxt", False))
            Return result.ToString
        End Function

        ''' <summary>
        ''' Each report reference becomes a LEFT JOIN on A_Report. The LoeschDat IS NULL test sits
        ''' inside the ON clause rather than in a WHERE clause. So a settings row whose report key
        ''' is null, or points to a report with LoeschDat set, is still returned; its report columns
        ''' just come back NULL. Each clause ends with a space so the pieces concatenate into valid
        ''' SQL.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String) As String
            Dim result As New System.Text.StringBuilder

            ' The join conditions name the HptUserKon_ columns without a table alias. This relies
            ' on those names being unique across all the tables in the final query.
            result.Append("LEFT JOIN A_Report AS Rg_Post ON HptUserKon_Rg_Post_RepIdKey = Rg_Post.Rep_IdKey AND Rg_Post.LoeschDat IS NULL ")
            result.Append("LEFT JOIN A_Report AS Rg_ePost ON HptUserKon_Rg_ePost_RepIdKey = Rg_ePost.Rep_IdKey AND Rg_ePost.LoeschDat IS NULL ")
            result.Append("LEFT JOIN A_Report AS Rg_Mail ON HptUserKon_Rg_Mail_RepIdKey = Rg_Mail.Rep_IdKey AND Rg_Mail.LoeschDat IS NULL ")
            ' The template join is built by clsMailTemplate from the alias and the key column, so
            ' its exact SQL, including any nested joins, comes from that helper.
            result.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("Rg_MailTxt", "HptUserKon_Rg_Mail_MailTxtIdKey", False))

            ' Mirrors the Rg joins for the Gut columns. The alias names must match those used in
            ' getSqlBlockFieldsString.
            result.Append("LEFT JOIN A_Report AS Gut_Post ON HptUserKon_Gut_Post_RepIdKey = Gut_Post.Rep_IdKey AND Gut_Post.LoeschDat IS NULL ")
            result.Append("LEFT JOIN A_Report AS Gut_ePost ON HptUserKon_Gut_ePost_RepIdKey = Gut_ePost.Rep_IdKey AND Gut_ePost.LoeschDat IS NULL ")
            result.Append("LEFT JOIN A_Report AS Gut_Mail ON HptUserKon_Gut_Mail_RepIdKey = Gut_Mail.Rep_IdKey AND Gut_Mail.LoeschDat IS NULL ")
            result.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("Gut_MailTxt", "HptUserKon_Gut_Mail_MailTxtIdKey", False))
            Return result.ToString
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property's type is Object even though it always
        ''' returns this table name. It is the table whose columns getSqlFieldsString lists.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptUserKonstantenRechnungsversand"
            End Get
        End Property

        ''' <summary>
        ''' Names the key column, which is also the first column in getSqlFieldsString's list.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserKon_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Options for one report-based run: two report selections, a description, a delivery
    ''' selection, an optional date range and an extra-selection flag. Nested objects are created at
    ''' construction, so a new instance never has Nothing in these fields.
    ''' </summary>
    Public Class clsWorkflowUserInvoicingReport
        Implements ICloneable

        Public check As Boolean = False
        Public clsReportSelection As New clsReportSelection
        ''' <summary>
        ''' A second, independent selection. Clone copies it separately, so the two never share an
        ''' instance.
        ''' </summary>
        Public clsReportSelection_Copy As New clsReportSelection
        Public Description As String = ""
        ''' <summary>
        ''' The default is enumDeliverySelection.All, so a fresh instance selects everything until
        ''' this is changed.
        ''' </summary>
        Public Selection As enumDeliverySelection = enumDeliverySelection.All
        Public PeriodSelection As Boolean = False
        ''' <summary>
        ''' PeriodDateFrom and PeriodDateTo are always created, even when PeriodSelection is False.
        ''' Code reading them should check PeriodSelection first.
        ''' </summary>
        Public PeriodDateFrom As New clsCSDate
        Public PeriodDateTo As New clsCSDate
        Public AdditionalSelection As Boolean = False

        ''' <summary>
        ''' Clone returns a new instance in which every nested object comes from its own Clone, so
        ''' changing the copy's selections or dates leaves the original alone. Strings and enum or
        ''' Boolean values are assigned directly. Assigning Clone's Object result to typed fields
        ''' depends on implicit conversion. A field added to the class must also be added here, or
        ''' the copy keeps its default value.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserInvoicingReport

            result.check = Me.check
            result.clsReportSelection = Me.clsReportSelection.Clone
            result.clsReportSelection_Copy = Me.clsReportSelection_Copy.Clone
            result.Description = Me.Description
            result.Selection = Me.Selection
            result.PeriodSelection = Me.PeriodSelection
            result.PeriodDateFrom = Me.PeriodDateFrom.Clone
            result.PeriodDateTo = Me.PeriodDateTo.Clone
            result.AdditionalSelection = Me.AdditionalSelection

            Return result
        End Function

    End Class

    ''' <summary>
    ''' Options for one mail run. It has the same selection and period fields as the report options,
    ''' plus a mail template, a delivery timing choice with a delayed start date, and test-delivery
    ''' settings.
    ''' </summary>
    Public Class clsWorkflowUserInvoicingMail
        Implements ICloneable

        Public check As Boolean = False
        Public clsReportSelection As New clsReportSelection
        Public clsReportSelection_Copy As New clsReportSelection
        Public clsMailTemplate As New clsMailTemplate
        Public Info As String = ""
        Public Selection As enumDeliverySelection = enumDeliverySelection.All
        Public PeriodSelection As Boolean = False
        Public PeriodDateFrom As New clsCSDate
        Public PeriodDateTo As New clsCSDate
        ''' <summary>
        ''' Defaults to enumDeliveryTypeSelection.Now. DeliveryTypeSelection_Delayed_Start is
        ''' created in all cases, whichever timing is chosen.
        ''' </summary>
        Public DeliveryTypeSelection As enumDeliveryTypeSelection = enumDeliveryTypeSelection.Now
        Public DeliveryTypeSelection_Delayed_Start As New clsCSDate
        ''' <summary>
        ''' TestMailAddress is an independent string that starts empty. Nothing in this class links
        ''' it to TestDelivery, so callers must check both.
        ''' </summary>
        Public TestDelivery As Boolean = False
        Public TestMailAddress As String = ""
        Public AdditionalSelection As Boolean = False

        ''' <summary>
        ''' Deep-copies the two selections, the template and all three dates through their Clone
        ''' methods. The strings Info and TestMailAddress and the value fields are assigned
        ''' directly.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserInvoicingMail

            result.check = Me.check
            result.clsReportSelection = Me.clsReportSelection.Clone
            result.clsReportSelection_Copy = Me.clsReportSelection_Copy.Clone
            result.clsMailTemplate = Me.clsMailTemplate.Clone
            result.Info = Me.Info
            result.Selection = Me.Selection
            result.PeriodSelection = Me.PeriodSelection
            result.PeriodDateFrom = Me.PeriodDateFrom.Clone
            result.PeriodDateTo = Me.PeriodDateTo.Clone
            result.DeliveryTypeSelection = Me.DeliveryTypeSelection
            result.DeliveryTypeSelection_Delayed_Start = Me.DeliveryTypeSelection_Delayed_Start.Clone
            result.TestDelivery = Me.TestDelivery
            result.TestMailAddress = Me.TestMailAddress
            result.AdditionalSelection = Me.AdditionalSelection

            Return result
        End Function

    End Class

    ''' <summary>
    ''' Options for one EDI run. Instead of a primary report selection it has a target Folder, and
    ''' it holds only the copy selection.
    ''' </summary>
    Public Class clsWorkflowUserInvoicingEdi
        Implements ICloneable

        Public check As Boolean = False
        Public Folder As String = ""
        Public Description As String = ""
        Public clsReportSelection_Copy As New clsReportSelection
        Public Selection As enumDeliverySelection = enumDeliverySelection.All
        Public PeriodSelection As Boolean = False
        Public PeriodDateFrom As New clsCSDate
        Public PeriodDateTo As New clsCSDate
        Public AdditionalSelection As Boolean = False

        ''' <summary>
        ''' Copies Folder and Description by assignment and clones the copy selection and both
        ''' dates, following the same deep-copy rule as the other option classes.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserInvoicingEdi

            result.check = Me.check
            result.Folder = Me.Folder
            result.Description = Me.Description
            result.clsReportSelection_Copy = Me.clsReportSelection_Copy.Clone
            result.Selection = Me.Selection
            result.PeriodSelection = Me.PeriodSelection
            result.PeriodDateFrom = Me.PeriodDateFrom.Clone
            result.PeriodDateTo = Me.PeriodDateTo.Clone
            result.AdditionalSelection = Me.AdditionalSelection

            Return result
        End Function

    End Class

    ''' <summary>
    ''' Filter settings for communication records. There are two description/hookup flags, and two
    ''' select definitions that become SQL strings on KomArt columns.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterCommunication
        Implements ICloneable

        Public checkDescription As Boolean = False
        Public checkHookup As Boolean = False
        Public clsSQLSelectDefinition_CommunicationGroup As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_CommunicationType As New clsSQLSelectDefinition

        ''' <summary>
        ''' Recomputed on each read from the group definition's Select, Negative and SelectedBlock
        ''' values, so it always reflects the definition's current state. The column is qualified
        ''' with the alias KomArt, which the query using this string must define.
        ''' </summary>
        ReadOnly Property SQLStringCommunicationGroup() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("KomArt.KomArt_Grp", clsSQLSelectDefinition_CommunicationGroup.Select, clsSQLSelectDefinition_CommunicationGroup.Negative, clsSQLSelectDefinition_CommunicationGroup.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Works the same way as the group property, but applies the type definition to
        ''' KomArt.Kom_KomArtIdKey.
        ''' </summary>
        ReadOnly Property SQLStringCommunicationType() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("KomArt.Kom_KomArtIdKey", clsSQLSelectDefinition_CommunicationType.Select, clsSQLSelectDefinition_CommunicationType.Negative, clsSQLSelectDefinition_CommunicationType.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Clones both select definitions so that filter edits on the copy cannot leak back into
        ''' the original.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterCommunication

            result.checkDescription = Me.checkDescription
            result.checkHookup = Me.checkHookup
            result.clsSQLSelectDefinition_CommunicationGroup = Me.clsSQLSelectDefinition_CommunicationGroup.Clone
            result.clsSQLSelectDefinition_CommunicationType = Me.clsSQLSelectDefinition_CommunicationType.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Event filter with one title flag and one event-type definition. Unlike the communication
    ''' filter, it exposes no SQL string property.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterEvent
        Implements ICloneable

        Public checkTitel As Boolean = False
        Public clsSQLSelectDefinition_EventType As New clsSQLSelectDefinition

        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterEvent

            result.checkTitel = Me.checkTitel
            result.clsSQLSelectDefinition_EventType = Me.clsSQLSelectDefinition_EventType.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Reminder filter with two flags and three select definitions. Clone copies each definition
    ''' separately.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterReminder
        Implements ICloneable

        Public checkAll As Boolean = False
        Public checkDue As Boolean = False
        Public clsSQLSelectDefinition_Admin As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Identifier As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Complete As New clsSQLSelectDefinition

        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterReminder

            result.checkAll = Me.checkAll
            result.checkDue = Me.checkDue
            result.clsSQLSelectDefinition_Admin = Me.clsSQLSelectDefinition_Admin.Clone
            result.clsSQLSelectDefinition_Identifier = Me.clsSQLSelectDefinition_Identifier.Clone
            result.clsSQLSelectDefinition_Complete = Me.clsSQLSelectDefinition_Complete.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Document filter with seven search flags and five select definitions. Only Agent,
    ''' DocumentSource and DocumentType have SQL string properties. Project and Object are held and
    ''' cloned only.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterDocument
        Implements ICloneable

        Public checkDocumentNumber As Boolean = False
        Public checkProcessNumber As Boolean = False
        Public checkDocumentNumberFree As Boolean = False
        Public checkCustomerDocumentNumber As Boolean = False
        Public checkCustomerMark As Boolean = False
        Public checkCollectiveBillNumber As Boolean = False
        Public checkTicketIdKey As Boolean = False
        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentSource As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Project As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Object As New clsSQLSelectDefinition

        ''' <summary>
        ''' Filters on SubHptVt.SubHptVt_HptIdKey, so the query must include a table aliased
        ''' SubHptVt next to the Bel alias used by the two properties below.
        ''' </summary>
        ReadOnly Property SQLStringAgent() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("SubHptVt.SubHptVt_HptIdKey", clsSQLSelectDefinition_Agent.Select, clsSQLSelectDefinition_Agent.Negative, clsSQLSelectDefinition_Agent.SelectedBlock)
            End Get
        End Property

        ReadOnly Property SQLStringDocumentSource() As String
            Get
                ' Applies the source definition to Bel.Bel_GrundBelegArt, while the next property
                ' applies the type definition to Bel.Bel_BelegArt. Keep the two definitions and
                ' columns paired as they are.
                Return CSStructure.getSQLSearchBoxSelectString("Bel.Bel_GrundBelegArt", clsSQLSelectDefinition_DocumentSource.Select, clsSQLSelectDefinition_DocumentSource.Negative, clsSQLSelectDefinition_DocumentSource.SelectedBlock)
            End Get
        End Property

        ReadOnly Property SQLStringDocumentType() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("Bel.Bel_BelegArt", clsSQLSelectDefinition_DocumentType.Select, clsSQLSelectDefinition_DocumentType.Negative, clsSQLSelectDefinition_DocumentType.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies all seven flags and clones all five definitions, including Project and Object,
        ''' which have no SQL property of their own.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterDocument

            result.checkDocumentNumber = Me.checkDocumentNumber
            result.checkProcessNumber = Me.checkProcessNumber
            result.checkDocumentNumberFree = Me.checkDocumentNumberFree
            result.checkCustomerDocumentNumber = Me.checkCustomerDocumentNumber
            result.checkCustomerMark = Me.checkCustomerMark
            result.checkCollectiveBillNumber = Me.checkCollectiveBillNumber
            result.checkTicketIdKey = Me.checkTicketIdKey
            result.clsSQLSelectDefinition_Agent = Me.clsSQLSelectDefinition_Agent.Clone
            result.clsSQLSelectDefinition_DocumentSource = Me.clsSQLSelectDefinition_DocumentSource.Clone
            result.clsSQLSelectDefinition_DocumentType = Me.clsSQLSelectDefinition_DocumentType.Clone
            result.clsSQLSelectDefinition_Project = Me.clsSQLSelectDefinition_Project.Clone
            result.clsSQLSelectDefinition_Object = Me.clsSQLSelectDefinition_Object.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Article filter with eleven search flags and four select definitions, each of which has an
    ''' SQL string property.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterArticle
        Implements ICloneable

        Public checkIdKey As Boolean = False
        Public checkMatchCode As Boolean = False
        Public checkDescription1 As Boolean = False
        Public checkDescription2 As Boolean = False
        Public checkDescription3 As Boolean = False
        Public checkDescription4 As Boolean = False
        Public checkDescription5 As Boolean = False
        Public checkArticleNumber As Boolean = False
        Public checkDistributorArticleNumber As Boolean = False
        Public checkArticleCode As Boolean = False
        Public checkEAN As Boolean = False
        Public clsSQLSelectDefinition_MainType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Selection As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_ProductType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition

        ReadOnly Property SQLStringMainType() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("Art.Art_HptArtIdKey", clsSQLSelectDefinition_MainType.Select, clsSQLSelectDefinition_MainType.Negative, clsSQLSelectDefinition_MainType.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the others, this property uses the sub-select helper. It passes the link table
        ''' C_ArtikelSubSelektion, the column that ties a link row to Art.Art_IdKey, and the
        ''' ArtSubSel_SelIdKey column to filter on. That lets the helper relate an article to its
        ''' selection ids through the link table. It is also the only property in this file that
        ''' passes the definition's Operator.
        ''' </summary>
        ReadOnly Property SQLStringSelection() As String
            Get
                Return CSStructure.getSQLSearchBoxSubSelectString("[C_ArtikelSubSelektion].ArtSubSel_SelIdKey", "Art.Art_IdKey", "[C_ArtikelSubSelektion]", "[C_ArtikelSubSelektion].ArtSubSel_ArtIdKey", clsSQLSelectDefinition_Selection.Select, clsSQLSelectDefinition_Selection.Negative, clsSQLSelectDefinition_Selection.Operator, clsSQLSelectDefinition_Selection.SelectedBlock)
            End Get
        End Property

        ReadOnly Property SQLStringProductType() As String
            Get
                ' ProductType and Distributor both filter columns of the Art alias,
                ' Art_WareArtIdKey and Art_HptLfIdKey.
                Return CSStructure.getSQLSearchBoxSelectString("Art.Art_WareArtIdKey", clsSQLSelectDefinition_ProductType.Select, clsSQLSelectDefinition_ProductType.Negative, clsSQLSelectDefinition_ProductType.SelectedBlock)
            End Get
        End Property

        ReadOnly Property SQLStringDistributor() As String
            Get
                Return CSStructure.getSQLSearchBoxSelectString("Art.Art_HptLfIdKey", clsSQLSelectDefinition_Distributor.Select, clsSQLSelectDefinition_Distributor.Negative, clsSQLSelectDefinition_Distributor.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies the eleven flags and clones the four definitions. The order matches the field
        ''' declarations, so a missing line is easy to spot when fields are added.
        ''' </summary>
        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterArticle

            result.checkIdKey = Me.checkIdKey
            result.checkMatchCode = Me.checkMatchCode
            result.checkDescription1 = Me.checkDescription1
            result.checkDescription2 = Me.checkDescription2
            result.checkDescription3 = Me.checkDescription3
            result.checkDescription4 = Me.checkDescription4
            result.checkDescription5 = Me.checkDescription5
            result.checkArticleNumber = Me.checkArticleNumber
            result.checkDistributorArticleNumber = Me.checkDistributorArticleNumber
            result.checkArticleCode = Me.checkArticleCode
            result.checkEAN = Me.checkEAN
            result.clsSQLSelectDefinition_MainType = Me.clsSQLSelectDefinition_MainType.Clone
            result.clsSQLSelectDefinition_Selection = Me.clsSQLSelectDefinition_Selection.Clone
            result.clsSQLSelectDefinition_ProductType = Me.clsSQLSelectDefinition_ProductType.Clone
            result.clsSQLSelectDefinition_Distributor = Me.clsSQLSelectDefinition_Distributor.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Serial-number filter with a single flag. Clone only has this one value to copy.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterArticleSerialNumber
        Implements ICloneable

        Public checkSerialNumber As Boolean = False

        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterArticleSerialNumber

            result.checkSerialNumber = Me.checkSerialNumber

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Distributor-info filter: one number flag and one distributor definition. It has no SQL
    ''' string property, so the definition is only held and cloned.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterCustomerDistributorInfo
        Implements ICloneable

        Public checkCustomerDistributorNumber As Boolean = False
        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition

        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterCustomerDistributorInfo

            result.checkCustomerDistributorNumber = Me.checkCustomerDistributorNumber
            result.clsSQLSelectDefinition_Distributor = Me.clsSQLSelectDefinition_Distributor.Clone

            Return result
        End Function
    End Class

    ''' <summary>
    ''' Agent-info filter with the same shape as the distributor-info filter: one flag and one
    ''' cloned definition.
    ''' </summary>
    Public Class clsWorkflowUserSearchFilterCustomerAgentInfo
        Implements ICloneable

        Public checkCustomerAgentNumber As Boolean = False
        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition

        Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserSearchFilterCustomerAgentInfo

            result.checkCustomerAgentNumber = Me.checkCustomerAgentNumber
            result.clsSQLSelectDefinition_Agent = Me.clsSQLSelectDefinition_Agent.Clone

            Return result
        End Function
    End Class

    Partial Public Class clsWorkflowUserSearchFilterCustomerAssociationInfo
        Implements ICloneable

        ''' <summary>
        ''' Unlike the flags in the other filters, this one has no explicit initializer, but a
        ''' Boolean field starts as False anyway.
        ''' </summary>
        Public checkCustomerAssociationNumber As Boolean

    End Class


#End Region

End Class
