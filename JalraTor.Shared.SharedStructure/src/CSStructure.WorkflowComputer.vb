' Builds SQL text fragments for reading a workstation row from A_Computer and a user's kanban
' settings row from C_HauptUserKonstantenAllgemein_Kanban, together with the rows each one
' references. Both classes offer the same layered shared functions: getSqlFieldsString lists the
' table's own columns, getSqlBlockFieldsString adds the column lists of referenced tables,
' getSqlBlockCompleteJoinString emits the LEFT JOIN for the table itself, and
' getSqlBlockJoinString emits the joins for the referenced tables. A caller puts a field block and
' the matching join block into one SELECT, so the flags and aliases passed to both must agree, or
' the select list names aliases that no join defines. Every column is aliased as "prefix.Column"
' in square brackets, so readers can pick values out of a result set by a qualified name even when
' several joined tables share column names. The kanban class also exposes its settings through
' KanBan.iKanban_Setting and its table names through iTableSettings.
Imports System.Text
Imports System.Xml.Serialization

Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure
    Partial Public Class clsWorkflowComputer
        Implements ICloneable

        ''' <summary>
        ''' Returns the comma-separated select list of A_Computer columns, each aliased with its
        ''' qualified name in brackets. With prefix "Com" the first entry is "Com.Com_IdKey AS
        ''' [Com.Com_IdKey], ". Every entry, the last one included, ends with ", ", so the string
        ''' expects more fields to follow, and a caller that ends the list here must remove the
        ''' trailing comma. The prefix is inserted verbatim and must equal the alias used in the
        ''' FROM or JOIN clause.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpSQL As New System.Text.StringBuilder

            ' The key column comes first; getSqlBlockCompleteJoinString matches the caller's
            ' source field against this same column.
            tmpSQL.Append(prefix & ".Com_IdKey AS [" & prefix & ".Com_IdKey], ")
            tmpSQL.Append(prefix & ".Com_Name AS [" & prefix & ".Com_Name], ")
            tmpSQL.Append(prefix & ".Com_AllgTempPfad AS [" & prefix & ".Com_AllgTempPfad], ")
            tmpSQL.Append(prefix & ".Com_DTAUSTempPfad AS [" & prefix & ".Com_DTAUSTempPfad], ")
            tmpSQL.Append(prefix & ".Com_SrvTapiIndex AS [" & prefix & ".Com_SrvTapiIndex], ")
            tmpSQL.Append(prefix & ".Com_SrvTapiName AS [" & prefix & ".Com_SrvTapiName], ")
            tmpSQL.Append(prefix & ".Com_SrvTapiNr AS [" & prefix & ".Com_SrvTapiNr], ")
            tmpSQL.Append(prefix & ".Com_MailFolderPosted AS [" & prefix & ".Com_MailFolderPosted], ")
            tmpSQL.Append(prefix & ".Com_FktKas AS [" & prefix & ".Com_FktKas], ")
            tmpSQL.Append(prefix & ".Com_FktKasKz AS [" & prefix & ".Com_FktKasKz], ")
            tmpSQL.Append(prefix & ".Com_FktKasNrStart AS [" & prefix & ".Com_FktKasNrStart], ")
            tmpSQL.Append(prefix & ".Com_FktKasNrFolgejahr AS [" & prefix & ".Com_FktKasNrFolgejahr], ")
            tmpSQL.Append(prefix & ".Com_FktKasRetKz AS [" & prefix & ".Com_FktKasRetKz], ")
            tmpSQL.Append(prefix & ".Com_FktKasRetNrStart AS [" & prefix & ".Com_FktKasRetNrStart], ")
            tmpSQL.Append(prefix & ".Com_FktKasRetNrFolgejahr AS [" & prefix & ".Com_FktKasRetNrFolgejahr], ")
            tmpSQL.Append(prefix & ".Com_FktKasBarcodeScannerPrefix AS [" & prefix & ".Com_FktKasBarcodeScannerPrefix], ")
            tmpSQL.Append(prefix & ".Com_FktKasBarcodeScannerPostfix AS [" & prefix & ".Com_FktKasBarcodeScannerPostfix], ")
            tmpSQL.Append(prefix & ".Com_FktKasBarcodeAnimationZeitMs AS [" & prefix & ".Com_FktKasBarcodeAnimationZeitMs], ")
            tmpSQL.Append(prefix & ".Com_FktKasBar AS [" & prefix & ".Com_FktKasBar], ")
            tmpSQL.Append(prefix & ".Com_FktKasEc AS [" & prefix & ".Com_FktKasEc], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcExtern AS [" & prefix & ".Com_FktKasEcExtern], ")
            ' Three serial-port groups follow, for the Ec, Display and Schublade connections, each
            ' with port name, baud rate, handshake, data bits, parity and stop bits in the same
            ' order.
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschluss AS [" & prefix & ".Com_FktKasEcAnschluss], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_Portname AS [" & prefix & ".Com_FktKasEcAnschlussCOM_Portname], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_BautRate AS [" & prefix & ".Com_FktKasEcAnschlussCOM_BautRate], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_Handshake AS [" & prefix & ".Com_FktKasEcAnschlussCOM_Handshake], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_DataBits AS [" & prefix & ".Com_FktKasEcAnschlussCOM_DataBits], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_Parity AS [" & prefix & ".Com_FktKasEcAnschlussCOM_Parity], ")
            tmpSQL.Append(prefix & ".Com_FktKasEcAnschlussCOM_StopBits AS [" & prefix & ".Com_FktKasEcAnschlussCOM_StopBits], ")
            tmpSQL.Append(prefix & ".Com_FktKasBarcodeAnimationZeitMs AS [" & prefix & ".Com_FktKasBarcodeAnimationZeitMs], ")
            ' Each RepIdKey column read here is also the join key for a clsReport block in
            ' getSqlBlockJoinString; for example, Com_FktKasReportReceiptRepIdKey feeds the
            ' FktKasReportReceipt alias.
            tmpSQL.Append(prefix & ".Com_FktKasReportDocumentRepIdKey AS [" & prefix & ".Com_FktKasReportDocumentRepIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportDocumentProcessIn AS [" & prefix & ".Com_FktKasReportDocumentProcessIn], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportReceiptRepIdKey AS [" & prefix & ".Com_FktKasReportReceiptRepIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportReceiptProcessIn AS [" & prefix & ".Com_FktKasReportReceiptProcessIn], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportCouponRepIdKey AS [" & prefix & ".Com_FktKasReportCouponRepIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportCouponProcessIn AS [" & prefix & ".Com_FktKasReportCouponProcessIn], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportRepIdKey AS [" & prefix & ".Com_FktKasReportRepIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKasReportProcessIn AS [" & prefix & ".Com_FktKasReportProcessIn], ")
            tmpSQL.Append(prefix & ".Com_ECTerminal_PIN AS [" & prefix & ".Com_ECTerminal_PIN], ")
            tmpSQL.Append(prefix & ".Com_FktKasZeitBisSperre AS [" & prefix & ".Com_FktKasZeitBisSperre], ")
            ' This key drives the clsBonusBoilerplate join under the alias FktKasGutVor, which is
            ' only added when reports are requested.
            tmpSQL.Append(prefix & ".Com_FktKasGutVorIdKey AS [" & prefix & ".Com_FktKasGutVorIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayType AS [" & prefix & ".Com_FktKasDisplayType], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschluss AS [" & prefix & ".Com_FktKasDisplayAnschluss], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_Portname AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_Portname], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_BautRate AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_BautRate], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_Handshake AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_Handshake], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_DataBits AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_DataBits], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_Parity AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_Parity], ")
            tmpSQL.Append(prefix & ".Com_FktKasDisplayAnschlussCOM_StopBits AS [" & prefix & ".Com_FktKasDisplayAnschlussCOM_StopBits], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeType AS [" & prefix & ".Com_FktKasSchubladeType], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschluss AS [" & prefix & ".Com_FktKasSchubladeAnschluss], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_Portname AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_Portname], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_BautRate AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_BautRate], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_Handshake AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_Handshake], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_DataBits AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_DataBits], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_Parity AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_Parity], ")
            tmpSQL.Append(prefix & ".Com_FktKasSchubladeAnschlussCOM_StopBits AS [" & prefix & ".Com_FktKasSchubladeAnschlussCOM_StopBits], ")
            ' The Artikel, Kunde, Vertreter and Benutzer groups share one layout: a
            ' compact-display column, two compact field columns and five normal field columns.
            tmpSQL.Append(prefix & ".Com_KasArtikelAnzeigeKompakt AS [" & prefix & ".Com_KasArtikelAnzeigeKompakt], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelKompakt_Feld1 AS [" & prefix & ".Com_KasArtikelKompakt_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelKompakt_Feld2 AS [" & prefix & ".Com_KasArtikelKompakt_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelNormal_Feld1 AS [" & prefix & ".Com_KasArtikelNormal_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelNormal_Feld2 AS [" & prefix & ".Com_KasArtikelNormal_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelNormal_Feld3 AS [" & prefix & ".Com_KasArtikelNormal_Feld3], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelNormal_Feld4 AS [" & prefix & ".Com_KasArtikelNormal_Feld4], ")
            tmpSQL.Append(prefix & ".Com_KasArtikelNormal_Feld5 AS [" & prefix & ".Com_KasArtikelNormal_Feld5], ")
            tmpSQL.Append(prefix & ".Com_KasKundeAnzeigeKompakt AS [" & prefix & ".Com_KasKundeAnzeigeKompakt], ")
            tmpSQL.Append(prefix & ".Com_KasKundeKompakt_Feld1 AS [" & prefix & ".Com_KasKundeKompakt_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasKundeKompakt_Feld2 AS [" & prefix & ".Com_KasKundeKompakt_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasKundeNormal_Feld1 AS [" & prefix & ".Com_KasKundeNormal_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasKundeNormal_Feld2 AS [" & prefix & ".Com_KasKundeNormal_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasKundeNormal_Feld3 AS [" & prefix & ".Com_KasKundeNormal_Feld3], ")
            tmpSQL.Append(prefix & ".Com_KasKundeNormal_Feld4 AS [" & prefix & ".Com_KasKundeNormal_Feld4], ")
            tmpSQL.Append(prefix & ".Com_KasKundeNormal_Feld5 AS [" & prefix & ".Com_KasKundeNormal_Feld5], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterAnzeigeKompakt AS [" & prefix & ".Com_KasVertreterAnzeigeKompakt], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterKompakt_Feld1 AS [" & prefix & ".Com_KasVertreterKompakt_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterKompakt_Feld2 AS [" & prefix & ".Com_KasVertreterKompakt_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterNormal_Feld1 AS [" & prefix & ".Com_KasVertreterNormal_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterNormal_Feld2 AS [" & prefix & ".Com_KasVertreterNormal_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterNormal_Feld3 AS [" & prefix & ".Com_KasVertreterNormal_Feld3], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterNormal_Feld4 AS [" & prefix & ".Com_KasVertreterNormal_Feld4], ")
            tmpSQL.Append(prefix & ".Com_KasVertreterNormal_Feld5 AS [" & prefix & ".Com_KasVertreterNormal_Feld5], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerAnzeigeKompakt AS [" & prefix & ".Com_KasBenutzerAnzeigeKompakt], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerKompakt_Feld1 AS [" & prefix & ".Com_KasBenutzerKompakt_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerKompakt_Feld2 AS [" & prefix & ".Com_KasBenutzerKompakt_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerNormal_Feld1 AS [" & prefix & ".Com_KasBenutzerNormal_Feld1], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerNormal_Feld2 AS [" & prefix & ".Com_KasBenutzerNormal_Feld2], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerNormal_Feld3 AS [" & prefix & ".Com_KasBenutzerNormal_Feld3], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerNormal_Feld4 AS [" & prefix & ".Com_KasBenutzerNormal_Feld4], ")
            tmpSQL.Append(prefix & ".Com_KasBenutzerNormal_Feld5 AS [" & prefix & ".Com_KasBenutzerNormal_Feld5], ")
            tmpSQL.Append(prefix & ".Com_FktKasArtikelZusammenfassen AS [" & prefix & ".Com_FktKasArtikelZusammenfassen], ")
            ' Com_Kas_LagIdKey, Com_FktKas_FibuKtIdKey and Com_VKtoIdKey are the keys for the Lag,
            ' FktKasFiBu and VKto joins, which are added whatever the getReports flag is.
            tmpSQL.Append(prefix & ".Com_Kas_LagIdKey AS [" & prefix & ".Com_Kas_LagIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKas_FibuKtIdKey AS [" & prefix & ".Com_FktKas_FibuKtIdKey], ")
            tmpSQL.Append(prefix & ".Com_FktKas_AnfangBetrag AS [" & prefix & ".Com_FktKas_AnfangBetrag], ")
            tmpSQL.Append(prefix & ".Com_VKtoIdKey AS [" & prefix & ".Com_VKtoIdKey], ")

            Return tmpSQL.ToString
        End Function

        ''' <summary>
        ''' Extends the A_Computer select list with the columns of referenced tables, which use
        ''' fixed aliases instead of names derived from prefix. With getReports set it adds four
        ''' clsReport blocks and one clsBonusBoilerplate block. The clsFASAccount, clsStock and
        ''' clsVoIPAccount blocks are added in every case. Because those aliases are fixed
        ''' (FktKasReportReceipt, Lag, VKto and so on), a query can hold only one such computer
        ''' block without clashing alias names. Pass the same getReports and getSaveInfo values to
        ''' getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getReports As Boolean, getSaveInfo As Boolean) As String
            Dim tmpSQL As New System.Text.StringBuilder

            tmpSQL.Append(getSqlFieldsString(prefix))

            If getReports Then
                ' The flags passed to the nested blocks are fixed here and match the True, False
                ' passed for the same aliases in getSqlBlockJoinString, so the nested field and
                ' join blocks stay in step.
                tmpSQL.Append(clsReport.getSqlBlockFieldsString("FktKasReportReceipt", True, False))
                tmpSQL.Append(clsReport.getSqlBlockFieldsString("FktKasReportDocument", True, False))
                tmpSQL.Append(clsReport.getSqlBlockFieldsString("FktKasReport", True, False))
                tmpSQL.Append(clsReport.getSqlBlockFieldsString("FktKasReportCoupon", True, False))
                tmpSQL.Append(clsBonusBoilerplate.getSqlBlockFieldsString("FktKasGutVor", False))
            End If

            ' Added unconditionally, matching the unconditional joins for the same aliases in
            ' getSqlBlockJoinString.
            tmpSQL.Append(clsFASAccount.getSqlBlockFieldsString("FktKasFiBu", False))
            tmpSQL.Append(clsStock.getSqlBlockFieldsString("Lag", False))
            tmpSQL.Append(clsVoIPAccount.getSqlBlockFieldsString("VKto", False))

            ' Save-info fields are requested under the caller's prefix. Under the same flag,
            ' getSqlBlockJoinString adds the A_Haupt joins aliased prefix & "Neu" and prefix &
            ' "Ae".
            tmpSQL.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpSQL.ToString
        End Function

        ''' <summary>
        ''' Emits the LEFT JOIN that brings in A_Computer under alias prefix, matching
        ''' tmpSourceIdField against Com_IdKey, then the joins for referenced tables. LoeschDat IS
        ''' NULL sits in the ON clause rather than in a WHERE, so a deleted or missing computer
        ''' keeps the outer row with NULLs in every computer column. Example: prefix "Com" and
        ''' source "X.X_ComIdKey" give "LEFT JOIN A_Computer AS Com ON X.X_ComIdKey = Com.Com_IdKey
        ''' AND Com.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getReports As Boolean, getSaveInfo As Boolean) As String
            Dim tmpSQL As New System.Text.StringBuilder

            ' The trailing space lets the next join text be appended directly.
            tmpSQL.Append("LEFT JOIN A_Computer AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Com_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpSQL.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getReports, getSaveInfo))

            Return tmpSQL.ToString
        End Function


        ''' <summary>
        ''' Returns only the joins for tables referenced by an A_Computer row, so the alias prefix
        ''' must already be defined earlier in the query, normally by getSqlBlockCompleteJoinString.
        ''' Each join keys on a column from getSqlFieldsString; for example, prefix.Com_Kas_LagIdKey
        ''' links to the Lag alias.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getReports As Boolean, getSaveInfo As Boolean) As String
            Dim tmpSQL As New System.Text.StringBuilder

            ' Report and bonus joins appear only under getReports, mirroring
            ' getSqlBlockFieldsString. If the two calls get different flags, the query names
            ' columns of aliases that were never joined.
            If getReports Then
                tmpSQL.Append(clsReport.getSqlBlockCompleteJoinString("FktKasReportReceipt", prefix & ".Com_FktKasReportReceiptRepIdKey", True, False))
                tmpSQL.Append(clsReport.getSqlBlockCompleteJoinString("FktKasReportDocument", prefix & ".Com_FktKasReportDocumentRepIdKey", True, False))
                tmpSQL.Append(clsReport.getSqlBlockCompleteJoinString("FktKasReport", prefix & ".Com_FktKasReportRepIdKey", True, False))
                tmpSQL.Append(clsReport.getSqlBlockCompleteJoinString("FktKasReportCoupon", prefix & ".Com_FktKasReportCouponRepIdKey", True, False))
                tmpSQL.Append(clsBonusBoilerplate.getSqlBlockCompleteJoinString("FktKasGutVor", prefix & ".Com_FktKasGutVorIdKey", False))
            End If

            tmpSQL.Append(clsFASAccount.getSqlBlockCompleteJoinString("FktKasFiBu", prefix & ".Com_FktKas_FibuKtIdKey", False))
            tmpSQL.Append(clsStock.getSqlBlockCompleteJoinString("Lag", prefix & ".Com_Kas_LagIdKey", False))
            tmpSQL.Append(clsVoIPAccount.getSqlBlockCompleteJoinString("VKto", prefix & ".Com_VKtoIdKey", False))

            ' With getSaveInfo, joins A_Haupt twice: as prefix & "Neu" on NeuHptUserIdKey and as
            ' prefix & "Ae" on AeHptUserIdKey. Each join skips deleted rows inside its ON clause.
            ' With prefix "Com" the aliases are ComNeu and ComAe.
            tmpSQL.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpSQL.ToString
        End Function

        ''' <summary>
        ''' The property has no declared type, so callers receive the table name as Object.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "A_Computer"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Com_IdKey"
            End Get
        End Property
    End Class

    Partial Public Class clsWorkflowUserKanban
        Implements ICloneable, KanBan.iKanban_Setting, iTableSettings

        ''' <summary>
        ''' Starts at -1 and is excluded from XML serialization, so a deserialized instance keeps -1
        ''' until code sets it.
        ''' </summary>
        <XmlIgnore()>
        Public Property IdKey As Long = -1

        Public Property UserIdKey As Long

        ''' <summary>
        ''' Created with the instance, so the interface getter returns an image object unless the
        ''' setter later assigns Nothing.
        ''' </summary>
        Public Property clsBackgroundImage As clsBaseImage = New clsBaseImage

        ''' <summary>
        ''' Exposes the image through KanBan.iImage. The setter stores only clsBaseImage instances
        ''' or Nothing. Any other iImage implementation is dropped and the previous image stays; the
        ''' only effect is a pause when a debugger is attached.
        ''' </summary>
        Public Property KanBan_BackgroundImage() As KanBan.iImage Implements KanBan.iKanban_Setting.KanBan_BackgroundImage
            Get
                Return Me.clsBackgroundImage
            End Get
            Set(value As KanBan.iImage)
                If value IsNot Nothing Then
                    If TypeOf value Is clsBaseImage Then
                        ' Relies on the implicit narrowing from iImage to clsBaseImage, and the
                        ' TypeOf check above means this conversion cannot fail.
                        Me.clsBackgroundImage = value
                    Else
                        If Debugger.IsAttached Then Debugger.Break()
                    End If
                Else
                    Me.clsBackgroundImage = Nothing
                End If
            End Set
        End Property

        ''' <summary>
        ''' Colors are held as plain strings, and no format check is made here.
        ''' </summary>
        Public Property KanBan_Background_Color1 As String Implements KanBan.iKanban_Setting.KanBan_Background_Color1
        Public Property KanBan_Background_Color2 As String Implements KanBan.iKanban_Setting.KanBan_Background_Color2
        Public Property cnstIconWidth As Integer Implements KanBan.iKanban_Setting.cnstIconWidth
        Public Property cnstIconHeight As Integer Implements KanBan.iKanban_Setting.cnstIconHeight

        Public Property WorkSteps_Border_Color As String Implements KanBan.iKanban_Setting.WorkSteps_Border_Color
        Public Property WorkSteps_Background As String Implements KanBan.iKanban_Setting.WorkSteps_Background

        Public Property Step_Border_Color As String Implements KanBan.iKanban_Setting.Step_Border_Color
        Public Property Step_Background As String Implements KanBan.iKanban_Setting.Step_Background


        ''' <summary>
        ''' Filled by the constructor, so a new instance has a board object before any data is
        ''' loaded.
        ''' </summary>
        Public Property clsKanBanBoard As clsKanBanBoard

        Public Property Kanban_DefaultIdKey As Nullable(Of Long) Implements KanBan.iKanban_Setting.Kanban_DefaultIdKey
        Public Property Refresh_Interval As Integer Implements KanBan.iKanban_Setting.Refresh_Interval
        ''' <summary>
        ''' Not created by the constructor, so it stays Nothing until a caller assigns it.
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Select list for the per-user kanban settings table, each column aliased as
        ''' "prefix.Column" in brackets. As in the computer block, every entry ends in ", ". The
        ''' parameter takes the alias without a dot, and the function adds the dot itself.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return tmpPrefixNoPoint & ".HptUserKonKBn_IdKey AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_IdKey], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_HptUserIdKey AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_HptUserIdKey], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_ShowIntervalSeconds AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_ShowIntervalSeconds], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_BldIdKey AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_BldIdKey], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_HintergrundFarbe1 AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_HintergrundFarbe1], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_HintergrundFarbe2 AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_HintergrundFarbe2], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_IconHoehe AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_IconHoehe], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_IconBreite AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_IconBreite], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_KBnSubArbSrtHintergrundFarbe AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_KBnSubArbSrtHintergrundFarbe], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_KBnSubArbSrtRandFarbe AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_KBnSubArbSrtRandFarbe], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_KBnStepHintergrundFarbe AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_KBnStepHintergrundFarbe], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_KBnStepRandFarbe AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_KBnStepRandFarbe], " &
               tmpPrefixNoPoint & ".HptUserKonKBn_Default_KBnIdKey AS [" & tmpPrefixNoPoint & ".HptUserKonKBn_Default_KBnIdKey], "
        End Function

        ''' <summary>
        ''' Adds the default board columns under the fixed alias KanBan and the background image
        ''' columns under Bld, plus save-info columns under the caller's alias when getSaveInfo is
        ''' set. The aliases must match the joins made in getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) &
                    clsKanBanBoard.getSqlBlockFieldsString("KanBan", False) &
                    clsBaseImage.getSqlBlockFieldsString("Bld", False) &
                    If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Joins the settings on the user key, not on the row key: tmpSourceIdField is matched with
        ''' HptUserKonKBn_HptUserIdKey, so the source field must hold a user id. If a user has
        ''' several undeleted settings rows, the outer row repeats once per match.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Return "LEFT JOIN C_HauptUserKonstantenAllgemein_Kanban AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptUserKonKBn_HptUserIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function

        ''' <summary>
        ''' The board and image joins take their key columns from the literal alias HptUserKonKBn,
        ''' not from tmpPrefixNoPoint, so the settings table must be joined under exactly that alias
        ''' for these joins to resolve.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return clsKanBanBoard.getSqlBlockCompleteJoinString("KanBan", "HptUserKonKBn.HptUserKonKBn_Default_KBnIdKey", False) &
                     clsBaseImage.getSqlBlockCompleteJoinString("Bld", "HptUserKonKBn.HptUserKonKBn_BldIdKey", False) &
                    If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")
        End Function

        ''' <summary>
        ''' Gives each new instance an empty board object, so callers can read its members before a
        ''' board is loaded.
        ''' </summary>
        Public Sub New()
            Me.clsKanBanBoard = New clsKanBanBoard
        End Sub

        ''' <summary>
        ''' Names the same table that getSqlBlockCompleteJoinString joins, for code that works
        ''' through iTableSettings.
        ''' </summary>
        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "C_HauptUserKonstantenAllgemein_Kanban"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "HptUserKonKbn_IdKey"
            End Get
        End Property
    End Class

End Class
