' Holds workflow configuration objects for reminders, billing, commercial agency, automatic
' receipt shipping, a delivery-service account and per-computer settings, most of them exposing
' their table and key column names and a Clone. Each Clone builds a fresh instance, copies scalar
' fields directly and passes every nested object through that object's own Clone. Where
' clsSaveInfo exists it is copied only when set, because it has no initializer. The SQL builders
' produce text keyed by an alias prefix. A caller must pair a field list and a join block built
' from the same prefix, so that every alias the select list names is defined by a join.
Option Strict On
Option Explicit On
Imports Newtonsoft.Json

Partial Public Class CSStructure

#Region "clsWorkflowProgram_AutoReminder"

    Partial Public Class clsWorkflowProgram_AutoReminder

        ''' <summary>
        ''' Builds the LEFT JOIN block for a reminder row already aliased as tmpPrefixNoPoint. It
        ''' covers the VtrKuendigung and VtrAbschluss column groups, and each group gets an
        ''' event-type lookup, an A-record lookup through clsMain and a second event-type lookup.
        ''' The lookup aliases are fixed literals rather than derived from the prefix, so any select
        ''' list must refer to them by those exact names.
        ''' </summary>
        Public Overloads Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal SMTPSource As CSStructure.enumMailSource, ByVal getSaveInfo As Boolean) As String
            Dim _retStrB As New Text.StringBuilder

            ' Each fragment joins on a column of the prefixed row, so the row itself must already
            ' be joined under tmpPrefixNoPoint before this text is placed in a query.
            _retStrB.Append(CSStructure.clsEventType.getSqlBlockCompleteJoinString("VtrKuendigung_EArt", tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_E_EArtIdKey", False))
            _retStrB.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("VtrKuendigung_WvAdmin", tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_AdminHptIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))
            _retStrB.Append(CSStructure.clsEventType.getSqlBlockCompleteJoinString("VtrKuendigung_WvEArt", tmpPrefixNoPoint & ".KonProgWv_VtrKuendigung_Wv_EArtIdKey", False))
            _retStrB.Append(CSStructure.clsEventType.getSqlBlockCompleteJoinString("VtrAbschluss_EArt", tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_E_EArtIdKey", False))
            _retStrB.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString("VtrAbschluss_WvAdmin", tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_AdminHptIdKey", CSStructure.enumAddressIdentifier.None, False, False, False, False, False, False, False))
            _retStrB.Append(CSStructure.clsEventType.getSqlBlockCompleteJoinString("VtrAbschluss_WvEArt", tmpPrefixNoPoint & ".KonProgWv_VtrAbschluss_Wv_EArtIdKey", False))

            ' With getSaveInfo set, A_Haupt is joined twice, for the creating and changing user,
            ' and rows with a LoeschDat are excluded from the match. For prefix W this yields
            ' "LEFT JOIN A_Haupt AS WNeu ON W.NeuHptUserIdKey = WNeu.Hpt_IdKey AND WNeu.LoeschDat
            ' IS NULL LEFT JOIN A_Haupt AS WAe ...". The trailing space keeps a following join
            ' separated, and when getSaveInfo is False an empty string is appended.
            _retStrB.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                            "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))
            Return _retStrB.ToString
        End Function

        ''' <summary>
        ''' Table and key column names are returned as Object holding a string, and both are fixed
        ''' per class.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_Wiedervorlage"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgWv_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Billing workflow settings: nested billing, print-background, document-administration, cash
    ''' and cost-allocation objects plus document display, copy-deletion and file-transfer choices.
    ''' </summary>
    Public Class clsWorkflowProgram_Billing
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a key is assigned, and Clone carries the value over unchanged.
        ''' </summary>
        Public IdKey As Long = -1
        Public clsProgramWorkflowBilling As New clsProgramWorkflowBilling
        Public clsProgramWorkflowPrintBackGroundImageDocument As New clsProgramWorkflowPrintBackGroundImageDocument
        Public clsDocumentAdministration As New clsDocumentAdministration
        Public clsProgramWorkflowCash As New clsProgramWorkflowCash
        Public clsCostAllocation As New clsCostAllocation
        Public enumDocumentDisplayNameType As enumDocumentDisplayNameType = enumDocumentDisplayNameType.DocumentKeyShow
        Public enumDeleteDocumentCopy As enumDeleteDocumentCopy = enumDeleteDocumentCopy.None
        Public enumDocumentFileTransfer As enumDocumentFileTransfer = enumDocumentFileTransfer.None
        Public DocumentFileTransfer_DocumentType As String = ""
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Every nested object except clsSaveInfo is created by its field initializer, so Clone
        ''' calls their Clone without a null check. Setting one of them to Nothing would make this
        ''' method throw a NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retStruct As New clsWorkflowProgram_Billing

            retStruct.IdKey = IdKey
            retStruct.clsProgramWorkflowBilling = CType(clsProgramWorkflowBilling.Clone, clsProgramWorkflowBilling)
            retStruct.clsProgramWorkflowPrintBackGroundImageDocument = CType(clsProgramWorkflowPrintBackGroundImageDocument.Clone, clsProgramWorkflowPrintBackGroundImageDocument)
            retStruct.clsDocumentAdministration = CType(clsDocumentAdministration.Clone, clsDocumentAdministration)
            retStruct.clsProgramWorkflowCash = CType(clsProgramWorkflowCash.Clone, clsProgramWorkflowCash)
            retStruct.clsCostAllocation = CType(clsCostAllocation.Clone, clsCostAllocation)
            retStruct.enumDocumentDisplayNameType = enumDocumentDisplayNameType
            retStruct.enumDeleteDocumentCopy = enumDeleteDocumentCopy
            retStruct.enumDocumentFileTransfer = enumDocumentFileTransfer
            retStruct.DocumentFileTransfer_DocumentType = DocumentFileTransfer_DocumentType
            ' clsSaveInfo has no initializer, so a Nothing value is kept as Nothing instead of
            ' being dereferenced.
            retStruct.clsSaveInfo = If(clsSaveInfo IsNot Nothing, CType(clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return retStruct
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_Faktura"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgFkt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the billing settings, minus the cash and cost-allocation objects, stored in
    ''' its own table.
    ''' </summary>
    Public Class clsWorkflowProgram_CommercialAgency
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsProgramWorkflowCommercialAgency As New clsProgramWorkflowCommercialAgency
        Public clsProgramWorkflowPrintBackGroundImageDocument As New clsProgramWorkflowPrintBackGroundImageDocument
        Public clsDocumentAdministration As New clsDocumentAdministration
        Public enumDocumentDisplayNameType As enumDocumentDisplayNameType = enumDocumentDisplayNameType.DocumentKeyShow
        Public enumDeleteDocumentCopy As enumDeleteDocumentCopy = enumDeleteDocumentCopy.None
        Public enumDocumentFileTransfer As enumDocumentFileTransfer = enumDocumentFileTransfer.None
        Public DocumentFileTransfer_DocumentType As String = ""
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Follows the billing Clone: the nested objects are cloned unconditionally and only
        ''' clsSaveInfo is null-guarded.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retStruct As New clsWorkflowProgram_CommercialAgency

            retStruct.IdKey = IdKey
            retStruct.clsProgramWorkflowCommercialAgency = CType(clsProgramWorkflowCommercialAgency.Clone, clsProgramWorkflowCommercialAgency)
            retStruct.clsProgramWorkflowPrintBackGroundImageDocument = CType(clsProgramWorkflowPrintBackGroundImageDocument.Clone, clsProgramWorkflowPrintBackGroundImageDocument)
            retStruct.clsDocumentAdministration = CType(clsDocumentAdministration.Clone, clsDocumentAdministration)
            retStruct.enumDocumentDisplayNameType = enumDocumentDisplayNameType
            retStruct.enumDeleteDocumentCopy = enumDeleteDocumentCopy
            retStruct.enumDocumentFileTransfer = enumDocumentFileTransfer
            retStruct.DocumentFileTransfer_DocumentType = DocumentFileTransfer_DocumentType
            retStruct.clsSaveInfo = If(clsSaveInfo IsNot Nothing, CType(clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return retStruct
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_Hv"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgHv_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Settings for automatically sending documents of one DocumentSource and DocumentType pair,
    ''' with mail adjustment, template, attachment-format flags, a PDF report and an event type used
    ''' when Copy is set.
    ''' </summary>
    Public Class clsWorkflowProgram_ReceiptShipping
        Implements ICloneable

        Public IdKey As Long = -1
        Public DocumentSource As enumDocumentSource = enumDocumentSource.None
        Public DocumentType As enumDocumentType = enumDocumentType.None

        Public clsSMTPMailAdjustment_Mail As New clsSMTPMailAdjustment
        Public MailsSummarize As Boolean = False

        Public ReceiptShipping_DeliveryType As enumReceiptShipping_DeliveryType = enumReceiptShipping_DeliveryType.None

        ''' <summary>
        ''' RunTime is held as plain text, not a parsed time, and Clone copies it as is.
        ''' </summary>
        Public RunTime As String = ""
        Public clsCSDate_LastChange As New clsCSDate

        Public clsMailTemplate As New clsMailTemplate

        Public PDF As Boolean = False
        Public clsReport_PDF As New clsReport
        Public XBill As Boolean = False
        Public ZUGFeRD As Boolean = False
        Public EDI As Boolean = False

        Public MoreAttachment As Boolean = False

        Public Copy As Boolean = False
        Public clsEventType_Copy As New clsEventType

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Each nested object is set by an initializer and cloned unconditionally, while the flags
        ''' and enums are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retStruct As New clsWorkflowProgram_ReceiptShipping

            retStruct.IdKey = IdKey
            retStruct.DocumentSource = DocumentSource
            retStruct.DocumentType = DocumentType
            retStruct.clsSMTPMailAdjustment_Mail = CType(clsSMTPMailAdjustment_Mail.Clone, clsSMTPMailAdjustment)
            retStruct.MailsSummarize = MailsSummarize
            retStruct.ReceiptShipping_DeliveryType = ReceiptShipping_DeliveryType
            retStruct.RunTime = RunTime
            retStruct.clsCSDate_LastChange = CType(clsCSDate_LastChange.Clone, clsCSDate)
            retStruct.clsMailTemplate = CType(clsMailTemplate.Clone, clsMailTemplate)
            retStruct.PDF = PDF
            retStruct.clsReport_PDF = CType(clsReport_PDF.Clone, clsReport)
            retStruct.XBill = XBill
            retStruct.ZUGFeRD = ZUGFeRD
            retStruct.EDI = EDI
            retStruct.MoreAttachment = MoreAttachment
            retStruct.Copy = Copy
            retStruct.clsEventType_Copy = CType(clsEventType_Copy.Clone, clsEventType)
            retStruct.clsSaveInfo = If(clsSaveInfo IsNot Nothing, CType(clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return retStruct
        End Function

        ''' <summary>
        ''' Every column is aliased as "[prefix.column]". The brackets let the alias contain a dot,
        ''' so a reader can look columns up by the same prefixed name used in the query. With prefix
        ''' BVA the first entry is "BVA.KonProgBelVsA_IdKey AS [BVA.KonProgBelVsA_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim retStrB As New Text.StringBuilder

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_IdKey AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_IdKey], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_GrundBelegArt AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_GrundBelegArt], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_BelegArt AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_BelegArt], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_MailAdressenZusammenfassen AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_MailAdressenZusammenfassen], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_Art AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_Art], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_Zeit AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_Zeit], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_UmstellungDat AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_AutoVersand_UmstellungDat], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_AutoGutVersand_Mail_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_AutoGutVersand_Mail_MailTxtIdKey], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_PDF AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_PDF], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_RepIdKey_PDF AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_RepIdKey_PDF], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_XRechnung AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_XRechnung], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_ZUGFeRD AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_ZUGFeRD], ")
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_EDI AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_EDI], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_WeitereAnhaenge AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_WeitereAnhaenge], ")

            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_KopieInEreignis AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_KopieInEreignis], ")
            ' Like every entry, the last one ends in ", ", so the caller must append more fields
            ' or trim the trailing comma before FROM.
            retStrB.Append(tmpPrefixNoPoint & ".KonProgBelVsA_EArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgBelVsA_EArtIdKey], ")

            Return retStrB.ToString
        End Function

        ''' <summary>
        ''' Concatenates this row's columns with the columns of the joined template, report and
        ''' event type. Their prefixes are tmpPrefixNoPoint plus "MailTxt", "PDF" and "Copy", the
        ''' same suffixes getSqlBlockJoinString uses for its aliases. Changing one suffix without
        ''' the other leaves the select list naming an alias no join defines.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' clsSaveInfo fields are added under the row's own prefix only when getSaveInfo is
            ' set. The caller must pass the same flag to the join builder so that the user aliases
            ' exist.
            Return getSqlFieldsString(tmpPrefixNoPoint) &
            clsMailTemplate.getSqlBlockFieldsString(tmpPrefixNoPoint & "MailTxt", False) &
            clsReport.getSqlBlockFieldsString(tmpPrefixNoPoint & "PDF", False, False) &
            clsEventType.getSqlBlockFieldsString(tmpPrefixNoPoint & "Copy", False) &
            If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Selects the shipping settings row by writing both enums as integer literals into the ON
        ''' clause, and excludes rows with a LoeschDat. If DocumentSource converts to 2 and
        ''' DocumentType to 5, the condition reads "...GrundBelegArt = 2 AND ...BelegArt = 5". The
        ''' dependent joins are appended after it because they reference the alias it defines.
        ''' </summary>
        Public Overloads Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal DocumentSource As enumDocumentSource, ByVal DocumentType As enumDocumentType, ByVal getSaveInfo As Boolean) As String
            Return "LEFT JOIN B_KonstantenProgramm_BelegVersandAutomatik AS " & tmpPrefixNoPoint & " ON " & tmpPrefixNoPoint & ".KonProgBelVsA_GrundBelegArt = " & CInt(DocumentSource) & " AND " & tmpPrefixNoPoint & ".KonProgBelVsA_BelegArt = " & CInt(DocumentType) & " AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function

        ''' <summary>
        ''' Builds only the dependent joins, each keyed by a column of the row aliased as
        ''' tmpPrefixNoPoint, so it can follow any join that already defines that alias.
        ''' </summary>
        Public Overloads Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim retStrB As New Text.StringBuilder

            ' The second argument names the foreign-key column on the settings row, and the first
            ' names the alias the template, report and event-type field lists expect.
            retStrB.Append(clsMailTemplate.getSqlBlockCompleteJoinString(tmpPrefixNoPoint & "MailTxt", tmpPrefixNoPoint & ".KonProgBelVsA_AutoGutVersand_Mail_MailTxtIdKey", False))
            retStrB.Append(clsReport.getSqlBlockCompleteJoinString(tmpPrefixNoPoint & "PDF", tmpPrefixNoPoint & ".KonProgBelVsA_RepIdKey_PDF", False, False))
            retStrB.Append(clsEventType.getSqlBlockCompleteJoinString(tmpPrefixNoPoint & "Copy", tmpPrefixNoPoint & ".KonProgBelVsA_EArtIdKey", False))

            ' Produces the same two A_Haupt user joins as the reminder block, derived from this
            ' prefix, or an empty string when getSaveInfo is False.
            retStrB.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                            "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))

            Return retStrB.ToString
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_BelegVersandAutomatik"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgBelVsA_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Account and routing settings for a parcel service, stored in its own table. It has no
    ''' clsSaveInfo and no SQL builders here.
    ''' </summary>
    Public Class clsWorkflowProgram_Postman
        Implements ICloneable

        Public Property Idkey As Long = -1
        Public Property DPDUsername As String = String.Empty
        Public Property DPDPassword As String = String.Empty
        Public Property DPDSendingDepot As String = String.Empty
        ''' <summary>
        ''' Both address selectors default to 1 rather than 0 or -1, and Clone copies the current
        ''' value, not the default.
        ''' </summary>
        Public Property DPDSenderAddress As Long = 1
        Public Property DPDReceiverAddress As Long = 1
        Public Property DPDSendingType As String = String.Empty

        Public Function Clone() As Object Implements ICloneable.Clone

            ' Every property is a Long or a String, so the object initializer copies all seven
            ' values without a nested Clone.
            Return New clsWorkflowProgram_Postman With {
                .Idkey = Idkey,
                .DPDPassword = DPDPassword,
                .DPDReceiverAddress = DPDReceiverAddress,
                .DPDSenderAddress = DPDSenderAddress,
                .DPDSendingDepot = DPDSendingDepot,
                .DPDSendingType = DPDSendingType,
                .DPDUsername = DPDUsername
            }
        End Function

        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_Zusteller"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgZSt_IdKey"
            End Get
        End Property
    End Class

    Partial Public Class clsWorkflowComputer
        Implements ICloneable

        ''' <summary>
        ''' Per-computer settings: machine name, several folder paths, a telephony device entry, a
        ''' VoIP account, cash settings and a cash report.
        ''' </summary>
        Public IdKey As Long = -1
        Public ComputerName As String = ""
        Public TempPath As String = ""
        Public DTAUSPath As String = ""
        Public MailFolderPosted As String = ""
        ''' <summary>
        ''' Declared without New and cloned through its CloneStruct, not through ICloneable like the
        ''' other nested members.
        ''' </summary>
        Public structCtiServerTapi As structCtiServerTapiDevice
        Public clsVoIPAccount As New clsVoIPAccount
        Public clsWorkflowComputer_Cash As New clsWorkflowComputer_Cash
        Public clsWorkflowComputerCashReport As New clsWorkflowComputerCashReport
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retStruct As New clsWorkflowComputer

            retStruct.IdKey = IdKey
            retStruct.ComputerName = ComputerName
            retStruct.TempPath = TempPath
            retStruct.DTAUSPath = DTAUSPath
            retStruct.MailFolderPosted = MailFolderPosted
            retStruct.structCtiServerTapi = structCtiServerTapi.CloneStruct

            ' These three objects come from field initializers and are cloned without a null
            ' check, while clsSaveInfo below is guarded because it starts as Nothing.
            retStruct.clsVoIPAccount = CType(clsVoIPAccount.Clone, clsVoIPAccount)
            retStruct.clsWorkflowComputer_Cash = CType(clsWorkflowComputer_Cash.Clone, clsWorkflowComputer_Cash)
            retStruct.clsWorkflowComputerCashReport = CType(clsWorkflowComputerCashReport.Clone, clsWorkflowComputerCashReport)

            retStruct.clsSaveInfo = If(clsSaveInfo IsNot Nothing, CType(clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return retStruct
        End Function

    End Class

#End Region

End Class
