' Builds the SQL column lists and LEFT JOIN clauses that load the customer-portal and calendar
' program settings, and defines settings objects that copy themselves through ICloneable. A query
' uses both builders of a settings type: getSqlBlockFieldsString adds the type's own columns plus
' the columns of related records under fixed aliases, and getSqlBlockJoinString adds the joins
' that bring in those same aliases. The two must stay in step, because any alias added to one
' without the other makes the query refer to a table that is not there. Every column is renamed to
' the bracketed text "alias.Column", so readers of the result set can address fields by their
' qualified name. The Clone methods copy plain values directly, clone each nested object, and
' clone the save info only when it is set.
Imports System.Text

Partial Public Class CSStructure

    Partial Public Class clsWorkflowProgram_CustomerPortal
        Implements ICloneable

#Region "Properties - SQL"
        ''' <summary>
        ''' Returns the column list of the portal settings table, read through the alias
        ''' tmpPrefixNoPoint. Each column is renamed to its qualified name in brackets. With prefix
        ''' "KonProgKdPort", the URL entry becomes "KonProgKdPort.KonProgKdPort_URL AS
        ''' [KonProgKdPort.KonProgKdPort_URL], ". Every entry ends in ", ", the last one too, so the
        ''' caller must append more columns or strip the trailing comma before the FROM clause.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Dim strReturn As New StringBuilder

            ' The primary key column comes first. Its name matches dbPrimaryFieldName.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_IdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_IdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_PwVergessen_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_PwVergessen_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_URL AS [" & tmpPrefixNoPoint & ".KonProgKdPort_URL], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F1 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F1], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F2 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F2], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F3 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Anzeige_F3], ")

            ' The logo and background image columns are selected the same way as text columns. How
            ' they are stored is left to the table definition.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Logo AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Logo], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_HintergrundBild AS [" & tmpPrefixNoPoint & ".KonProgKdPort_HintergrundBild], ")

            ' The ticket block starts here. Several of its entries are keys whose target rows the
            ' block methods load through their own aliases.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_Anzeige AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_Anzeige], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_StammAe_TckArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_StammAe_TckArtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRekla_TckArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRekla_TckArtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelPosRekla_TckArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelPosRekla_TckArtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRetoure_RepIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRetoure_RepIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRetoure_Text AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_BelRetoure_Text], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_Interval AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_Interval], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_EroeffnetIntern_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_EroeffnetIntern_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_EroeffnetExtern_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_EroeffnetExtern_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitung_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitung_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitungMitText_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitungMitText_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitungMitTextExtern_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_InBearbeitungMitTextExtern_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_Close_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_Close_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_AutoClose_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_AutoClose_MailTxtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_MailKopieMailEmpfaenger AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_MailKopieMailEmpfaenger], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Tck_TextKopieMailEmpfaenger AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Tck_TextKopieMailEmpfaenger], ")

            ' These entries are selected as plain columns. No block method joins anything on them.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Ang AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Ang], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Auf AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Auf], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Lf AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Lf], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Rg AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Rg], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Gut AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_BelArt_Gut], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_Ze AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bel_Fkt_Ze], ")

            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Vtr_Anzeige AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Vtr_Anzeige], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Vtr_Kuendigung AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Vtr_Kuendigung], ")

            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_AP_Anzeige AS [" & tmpPrefixNoPoint & ".KonProgKdPort_AP_Anzeige], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_AP_Aktiv_ApArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_AP_Aktiv_ApArtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_AP_DeAktiv_ApArtIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_AP_DeAktiv_ApArtIdKey], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_AP_KomArtIdKey_Phone AS [" & tmpPrefixNoPoint & ".KonProgKdPort_AP_KomArtIdKey_Phone], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_AP_KomArtIdKey_EMail AS [" & tmpPrefixNoPoint & ".KonProgKdPort_AP_KomArtIdKey_EMail], ")
            ' This column is selected on its own and has no related join.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_MinimumPasswortKlassifikation AS [" & tmpPrefixNoPoint & ".KonProgKdPort_MinimumPasswortKlassifikation], ")

            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_Aktiviert AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_Aktiviert], ")

            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtNr AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtNr], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtNrLf AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtNrLf], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtCode AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ArtCode], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name1 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name1], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name2 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name2], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name3 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name3], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name4 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name4], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name5 AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Name5], ")

            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_LangText AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_LangText], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_KatalogText AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_KatalogText], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_AngebotText AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_AngebotText], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ProduktInfo AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_ProduktInfo], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_DetailInfo AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_DetailInfo], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_PopupInfo AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_PopupInfo], ")
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Bestand AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_ArtAnzeige_Bestand], ")
            ' This key is the one getSqlBlockJoinString uses to join the "Bst_Mrk" document note.
            strReturn.Append(tmpPrefixNoPoint & ".KonProgKdPort_Bst_MrkIdKey AS [" & tmpPrefixNoPoint & ".KonProgKdPort_Bst_MrkIdKey], ")

            ' The result still ends in ", ". Callers rely on this when they append the next block.
            Return strReturn.ToString
        End Function
        ''' <summary>
        ''' Builds the full column list for a portal settings query: the own columns, then each
        ''' related record's columns under a fixed alias. Every alias used here, such as
        ''' "TckType_StammAe", "MailTxt_Close", "SMTP_CustomerPortal" or "Bst_Mrk", is joined under
        ''' the same name in getSqlBlockJoinString, so renaming one means renaming it in both
        ''' places. When getSaveInfo is True, the save-info columns are appended last under the
        ''' caller's prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Dim strReturn As New StringBuilder

            ' The own columns come first and keep the caller's prefix. The related blocks below
            ' always use their hard-coded aliases, whatever prefix is passed.
            strReturn.Append(CSStructure.clsWorkflowProgram_CustomerPortal.getSqlFieldsString(tmpPrefixNoPoint))
            ' The three ticket-type blocks pass False for both flags, the same as their joins, so
            ' the related column lists and joins stay matched.
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockFieldsString("TckType_StammAe", False, False))
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockFieldsString("TckType_BelRekla", False, False))
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockFieldsString("TckType_BelPosRekla", False, False))
            ' The report block is the only one here that passes True as its first flag. The
            ' matching join passes the same True.
            strReturn.Append(CSStructure.clsReport.getSqlBlockFieldsString("Rep_Retoure", True, False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_PwVergessen", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_OpenIntern", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_OpenExtern", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_Work", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_Wait", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_Retur", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_Close", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockFieldsString("MailTxt_AutoClose", False))

            ' The two contact-person type blocks share a type but need different aliases, because
            ' they are joined on two different keys.
            strReturn.Append(CSStructure.clsCPType.getSqlBlockFieldsString("CPType_Aktiv", False))
            strReturn.Append(CSStructure.clsCPType.getSqlBlockFieldsString("CPType_DeAktiv", False))

            strReturn.Append(CSStructure.clsCommunicationType.getSqlBlockFieldsString("KomType_Tel", False))
            strReturn.Append(CSStructure.clsCommunicationType.getSqlBlockFieldsString("KomType_Mail", False))

            ' The SMTP block uses only the plain column list, with no nested blocks. Its rows come
            ' from the fixed-source join in getSqlBlockJoinString, not from a key on the portal
            ' row.
            strReturn.Append(CSStructure.clsSMTPMailAdjustment.getSqlFieldsString("SMTP_CustomerPortal"))

            ' The document note also uses only its plain columns, under the alias "Bst_Mrk".
            strReturn.Append(CSStructure.clsDocumentNote.getSqlFieldsString("Bst_Mrk"))

            ' Save-info columns are appended only on request. The join builder adds its two
            ' A_Haupt joins under the same flag, so callers should pass the same value to both
            ' methods.
            If getSaveInfo = True Then
                strReturn.Append(CSStructure.clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint))
            End If

            Return strReturn.ToString
        End Function
        ''' <summary>
        ''' Builds the LEFT JOINs that supply every alias selected by getSqlBlockFieldsString. The
        ''' ON conditions refer to the portal table through the fixed alias "KonProgKdPort", not
        ''' through tmpPrefixNoPoint, so the FROM clause must alias the settings table as
        ''' "KonProgKdPort". tmpPrefixNoPoint is used only by the optional save-info joins. Because
        ''' every join is LEFT, a portal row is still returned when a key is empty or points
        ''' nowhere; the related columns then come back as NULL.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Dim strReturn As New StringBuilder

            ' Each call gets a target alias and the qualified key column to match. The alias must
            ' equal the one used in the field builder.
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockCompleteJoinString("TckType_StammAe", "KonProgKdPort.KonProgKdPort_Tck_StammAe_TckArtIdKey", False, False))
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockCompleteJoinString("TckType_BelRekla", "KonProgKdPort.KonProgKdPort_Tck_BelRekla_TckArtIdKey", False, False))
            strReturn.Append(CSStructure.clsTicketType.getSqlBlockCompleteJoinString("TckType_BelPosRekla", "KonProgKdPort.KonProgKdPort_Tck_BelPosRekla_TckArtIdKey", False, False))
            ' The report join repeats the True flag from the field builder. Changing one without
            ' the other makes the selected columns and the joins disagree.
            strReturn.Append(CSStructure.clsReport.getSqlBlockCompleteJoinString("Rep_Retoure", "KonProgKdPort.KonProgKdPort_Tck_BelRetoure_RepIdKey", True, False))
            ' The eight mail-template joins all use the same template type. Each one hangs on a
            ' different key column and gets its own alias, so the same template can be loaded
            ' several times in one row.
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_PwVergessen", "KonProgKdPort.KonProgKdPort_PwVergessen_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_OpenIntern", "KonProgKdPort.KonProgKdPort_Tck_EroeffnetIntern_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_OpenExtern", "KonProgKdPort.KonProgKdPort_Tck_EroeffnetExtern_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Work", "KonProgKdPort.KonProgKdPort_Tck_InBearbeitung_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Wait", "KonProgKdPort.KonProgKdPort_Tck_InBearbeitungMitText_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Retur", "KonProgKdPort.KonProgKdPort_Tck_InBearbeitungMitTextExtern_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Close", "KonProgKdPort.KonProgKdPort_Tck_Close_MailTxtIdKey", False))
            strReturn.Append(CSStructure.clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_AutoClose", "KonProgKdPort.KonProgKdPort_Tck_AutoClose_MailTxtIdKey", False))

            ' The two contact-person type joins pair their aliases with the Aktiv and DeAktiv key
            ' columns respectively.
            strReturn.Append(CSStructure.clsCPType.getSqlBlockCompleteJoinString("CPType_Aktiv", "KonProgKdPort.KonProgKdPort_AP_Aktiv_ApArtIdKey", False))
            strReturn.Append(CSStructure.clsCPType.getSqlBlockCompleteJoinString("CPType_DeAktiv", "KonProgKdPort.KonProgKdPort_AP_DeAktiv_ApArtIdKey", False))

            ' The two communication type joins pair their aliases with the phone and e-mail key
            ' columns respectively.
            strReturn.Append(CSStructure.clsCommunicationType.getSqlBlockCompleteJoinString("KomType_Tel", "KonProgKdPort.KonProgKdPort_AP_KomArtIdKey_Phone", False))
            strReturn.Append(CSStructure.clsCommunicationType.getSqlBlockCompleteJoinString("KomType_Mail", "KonProgKdPort.KonProgKdPort_AP_KomArtIdKey_EMail", False))

            ' This join is not linked to the portal row at all. It picks A_SMTP rows by the fixed
            ' source value 3 and by having no deletion date. Because the deletion test sits in the
            ' ON clause, deleted rows only produce NULLs and do not remove the portal row. Every
            ' matching SMTP row is paired with each portal row.
            strReturn.Append("LEFT JOIN A_SMTP AS SMTP_CustomerPortal ON SMTP_CustomerPortal.SMTP_Quelle = " & 3 & " AND SMTP_CustomerPortal.LoeschDat IS NULL ")

            ' The document note is joined on the Bst_MrkIdKey column selected at the end of
            ' getSqlFieldsString.
            strReturn.Append(CSStructure.clsDocumentNote.getSqlBlockCompleteJoinString("Bst_Mrk", "KonProgKdPort.KonProgKdPort_Bst_MrkIdKey", False))

            ' The two user joins take their aliases from the prefix plus "Neu" and "Ae". With
            ' prefix "KonProgKdPort" they are "KonProgKdPortNeu" and "KonProgKdPortAe".
            If getSaveInfo = True Then
                ' The creating user is resolved through NeuHptUserIdKey. Deleted A_Haupt rows are
                ' left out in the ON clause, so a deleted user gives NULL columns instead of
                ' hiding the settings row.
                strReturn.Append("LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL ")
                strReturn.Append("LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ")
            End If

            Return strReturn.ToString
        End Function
#End Region

        ''' <summary>
        ''' Has no declared type, so callers receive the table name as Object. It is an instance
        ''' property, so reading it needs an object even though the value never changes.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "B_KonstantenProgramm_KdPortal"
            End Get
        End Property
        ''' <summary>
        ''' Names the key column. It is the first column in getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "KonProgKdPort_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds the ticket settings: a record key, the default ticket input and optional save info.
    ''' </summary>
    Public Class clsWorkflowProgram_Ticket
        Implements ICloneable
        ''' <summary>
        ''' -1 marks an object not yet loaded from or saved to the database.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Created together with the object, so Clone can call Clone on it directly. If it is set
        ''' to Nothing later, Clone throws NullReferenceException.
        ''' </summary>
        Public clsDefaultTicketInput As clsDefaultCustomerPortale_TicketInput = New clsDefaultCustomerPortale_TicketInput
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Deep-copies the object: the key is copied, the default input is cloned, and the save
        ''' info is cloned only when present. Changing the copy therefore leaves the original's
        ''' nested objects untouched.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsWorkflowProgram_Ticket
            '------------------------------------------------------------------------------------
            tmpClone.IdKey = Me.IdKey
            ' The result of Clone is Object, and it is assigned to the typed field by implicit
            ' conversion.
            tmpClone.clsDefaultTicketInput = Me.clsDefaultTicketInput.Clone
            ' Save info may be Nothing, for example on an unsaved object. The copy then keeps
            ' Nothing instead of throwing.
            If Not Me.clsSaveInfo Is Nothing Then tmpClone.clsSaveInfo = Me.clsSaveInfo.Clone

            Return tmpClone
        End Function
    End Class

    ''' <summary>
    ''' Same pattern as the ticket settings, but holding a document-input default for billing.
    ''' </summary>
    Public Class clsWorkflowProgram_CustomerPortale_Billing
        Implements ICloneable
        Public IdKey As Long = -1
        ''' <summary>
        ''' The field's type is the document-input class, even though the field is named for
        ''' billing. It is created with the object so Clone can use it without a null check.
        ''' </summary>
        Public clsDefaultCustomerPortaleBillingInput As clsDefaultCustomerPortale_DocumentInput = New clsDefaultCustomerPortale_DocumentInput
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsWorkflowProgram_CustomerPortale_Billing
            '------------------------------------------------------------------------------------
            tmpClone.IdKey = Me.IdKey
            ' Cloned rather than shared, so the copy has its own input object.
            tmpClone.clsDefaultCustomerPortaleBillingInput = Me.clsDefaultCustomerPortaleBillingInput.Clone
            ' Save info stays Nothing in the copy when the source has none.
            If Not Me.clsSaveInfo Is Nothing Then tmpClone.clsSaveInfo = Me.clsSaveInfo.Clone

            Return tmpClone
        End Function
    End Class

    Partial Public Class clsWorkflowProgram_Calendar
        Implements ICloneable
        ''' <summary>
        ''' -1 marks a calendar settings object without a stored record.
        ''' </summary>
        Public IdKey As Long = -1

        ''' <summary>
        ''' Each color can hold no value, so an unset color stays separate from any real color,
        ''' black included.
        ''' </summary>
        Public Weekend_BackColor As Nullable(Of System.Drawing.Color)
        Public Weekend_ForeColor As Nullable(Of System.Drawing.Color)
        Public Holiday_State_BackColor As Nullable(Of System.Drawing.Color)
        Public Holiday_State_ForeColor As Nullable(Of System.Drawing.Color)
        Public Holiday_Federalstate_Own_BackColor As Nullable(Of System.Drawing.Color)
        Public Holiday_Federalstate_Own_ForeColor As Nullable(Of System.Drawing.Color)
        Public Holiday_Federalstate_Other_BackColor As Nullable(Of System.Drawing.Color)
        Public Holiday_Federalstate_Other_ForeColor As Nullable(Of System.Drawing.Color)
        Public Birthday_BackColor As Nullable(Of System.Drawing.Color)
        Public Birthday_ForeColor As Nullable(Of System.Drawing.Color)

        ''' <summary>
        ''' The mail switches default to True and the extra address fields to an empty string. A new
        ''' object therefore starts with these defaults until values are loaded.
        ''' </summary>
        Public Holiday_Application_SendMailToApplicant As Boolean = True
        Public Holiday_Application_SendMailToMoreMailAddress As String = ""
        Public Holiday_HandleApplication_SendMailToApplicant As Boolean = True
        Public Holiday_HandleApplication_SendMailToAdministrator As Boolean = True
        Public Holiday_HandleApplication_SendMailToMoreMailAddress As String = ""

        ''' <summary>
        ''' The nested objects below are created with the object, and Clone relies on them not being
        ''' Nothing.
        ''' </summary>
        Public clsSMTPMailAdjustment As New clsSMTPMailAdjustment

        Public clsHolidayGroup_Sick As New clsHolidayGroup
        Public clsHolidayGroup_Holidays As New clsHolidayGroup
        Public clsHolidayGroup_PlantHolidays As New clsHolidayGroup
        Public clsEventType_Meeting As New clsEventType

        Public clsSaveInfo As clsSaveInfo

#Region "Classfunctions - System"
        ''' <summary>
        ''' Deep-copies the calendar settings. Plain values are assigned, each of the five nested
        ''' objects is cloned, and save info is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsWorkflowProgram_Calendar
            '------------------------------------------------------------------------------------
            tmpClone.IdKey = Me.IdKey

            ' Nullable(Of Color) is a structure, so assigning it copies the value, whether it
            ' holds a color or nothing.
            tmpClone.Weekend_BackColor = Weekend_BackColor
            tmpClone.Weekend_ForeColor = Weekend_ForeColor
            tmpClone.Holiday_State_BackColor = Holiday_State_BackColor
            tmpClone.Holiday_State_ForeColor = Holiday_State_ForeColor
            tmpClone.Holiday_Federalstate_Own_BackColor = Holiday_Federalstate_Own_BackColor
            tmpClone.Holiday_Federalstate_Own_ForeColor = Holiday_Federalstate_Own_ForeColor
            tmpClone.Holiday_Federalstate_Other_BackColor = Holiday_Federalstate_Other_BackColor
            tmpClone.Holiday_Federalstate_Other_ForeColor = Holiday_Federalstate_Other_ForeColor
            tmpClone.Birthday_BackColor = Birthday_BackColor
            tmpClone.Birthday_ForeColor = Birthday_ForeColor

            ' Booleans are copied by value. Strings are immutable, so sharing the reference is
            ' enough.
            tmpClone.Holiday_Application_SendMailToApplicant = Me.Holiday_Application_SendMailToApplicant
            tmpClone.Holiday_Application_SendMailToMoreMailAddress = Me.Holiday_Application_SendMailToMoreMailAddress
            tmpClone.Holiday_HandleApplication_SendMailToApplicant = Me.Holiday_HandleApplication_SendMailToApplicant
            tmpClone.Holiday_HandleApplication_SendMailToAdministrator = Me.Holiday_HandleApplication_SendMailToAdministrator
            tmpClone.Holiday_HandleApplication_SendMailToMoreMailAddress = Me.Holiday_HandleApplication_SendMailToMoreMailAddress

            ' The SMTP settings and the groups below are cloned so the copy does not share them
            ' with the source.
            tmpClone.clsSMTPMailAdjustment = Me.clsSMTPMailAdjustment.Clone

            tmpClone.clsHolidayGroup_Sick = Me.clsHolidayGroup_Sick.Clone
            tmpClone.clsHolidayGroup_Holidays = Me.clsHolidayGroup_Holidays.Clone
            tmpClone.clsHolidayGroup_PlantHolidays = Me.clsHolidayGroup_PlantHolidays.Clone
            tmpClone.clsEventType_Meeting = Me.clsEventType_Meeting.Clone

            ' Same optional handling as in the other settings classes: a missing save info stays
            ' Nothing.
            If Not Me.clsSaveInfo Is Nothing Then tmpClone.clsSaveInfo = Me.clsSaveInfo.Clone

            Return tmpClone
        End Function
#End Region


#Region "Properties - SQL"
        ''' <summary>
        ''' Returns the calendar settings columns for the alias tmpPrefixNoPoint, in the same
        ''' bracketed "alias.Column" form and with a trailing ", ", built as one concatenated
        ''' expression.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            ' The last four columns are keys. getSqlBlockFieldsString selects the related holiday
            ' group and event type columns for them under their own aliases.
            Return tmpPrefixNoPoint & ".KonProgCal_IdKey AS [" & tmpPrefixNoPoint & ".KonProgCal_IdKey], " &
                   tmpPrefixNoPoint & ".KonProgCal_Weekend_BackColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Weekend_BackColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Weekend_ForeColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Weekend_ForeColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_State_BackColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_State_BackColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_State_ForeColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_State_ForeColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Own_BackColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Own_BackColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Own_ForeColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Own_ForeColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Other_BackColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Other_BackColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Other_ForeColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Federalstate_Other_ForeColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Birthday_BackColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Birthday_BackColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Birthday_ForeColor AS [" & tmpPrefixNoPoint & ".KonProgCal_Birthday_ForeColor], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Application_SendMailToApplicant AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Application_SendMailToApplicant], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_Application_SendMailToMoreMailAddress AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_Application_SendMailToMoreMailAddress], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToApplicant AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToApplicant], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToAdministrator AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToAdministrator], " &
                   tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToMoreMailAddress AS [" & tmpPrefixNoPoint & ".KonProgCal_Holiday_HandleApplication_SendMailToMoreMailAddress], " &
                   tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Krank AS [" & tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Krank], " &
                   tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Urlaub AS [" & tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_Urlaub], " &
                   tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_BetriebsUrlaub AS [" & tmpPrefixNoPoint & ".KonProgCal_SonGrpIdKey_BetriebsUrlaub], " &
                   tmpPrefixNoPoint & ".KonProgCal_EArtIdKey_Termin AS [" & tmpPrefixNoPoint & ".KonProgCal_EArtIdKey_Termin], "
        End Function
        ''' <summary>
        ''' Joins the own columns with the SMTP, holiday group and event type columns under the
        ''' fixed aliases "SMTP", "SonGrp_Krank", "SonGrp_Urlaub", "SonGrp_BetriebsUrlaub" and
        ''' "EArt_Termin". The query's joins must supply exactly these aliases. With getSaveInfo
        ''' False the inline If adds an empty string, so the result still ends in the ", " of the
        ''' last block.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return CSStructure.clsWorkflowProgram_Calendar.getSqlFieldsString(tmpPrefixNoPoint) &
                   CSStructure.clsSMTPMailAdjustment.getSqlFieldsString("SMTP") &
                   CSStructure.clsHolidayGroup.getSqlFieldsString("SonGrp_Krank") &
                   CSStructure.clsHolidayGroup.getSqlFieldsString("SonGrp_Urlaub") &
                   CSStructure.clsHolidayGroup.getSqlFieldsString("SonGrp_BetriebsUrlaub") &
                   CSStructure.clsEventType.getSqlFieldsString("EArt_Termin") &
                   If(getSaveInfo = True, CSStructure.clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
#End Region

    End Class

End Class
