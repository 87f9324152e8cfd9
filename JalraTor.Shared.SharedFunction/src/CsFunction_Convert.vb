' Turns raw values into display text: file extensions into MIME content types, time strings into
' TimeSpan values, byte counts into size strings, and protocol task codes into German log
' captions. GetTaskNameForProtocolEntry first checks a fixed list of codes. Codes not on that list
' are parsed into a RemoteServerTask value, and GetTitle turns that value into the caption text
' inside the result. Every member is Shared and keeps no state between calls, so the members can
' be called in any order.
Imports JalraTor.[Shared].SharedStructure

Public Class CsFunction_Convert
    ''' <summary>
    ''' Hands the byte count straight to CSStructureExtension.ByteSizeToString and returns its text
    ''' unchanged, so the formatting rules live there.
    ''' </summary>
    Public Shared Function ByteSizeToString(value As Long) As String
        Return CSStructureExtension.ByteSizeToString(value)
    End Function

    ''' <summary>
    ''' Starts from a zero-length TimeSpan, so the caller gets TimeSpan.Zero whenever the text does
    ''' not parse.
    ''' </summary>
    Public Shared Function ConvertToTimeSpan(Value As String) As TimeSpan
        Dim _Timespan As New TimeSpan()
        ' The Boolean from TryParse is ignored. On failure, including a Nothing or empty Value,
        ' the out argument is set to TimeSpan.Zero, so callers cannot tell "00:00:00" from bad
        ' input. For example, "01:30:00" gives 1 hour 30 minutes, while "abc" gives zero.
        TimeSpan.TryParse(Value, _Timespan)
        Return _Timespan
    End Function


    ''' <summary>
    ''' Maps an extension to a content type by exact lookup after a little normalising. The result
    ''' has three kinds: Nothing for a Nothing input, an empty string for an unknown extension, and
    ''' a MIME type string otherwise. Callers that test only for Nothing will treat unknown
    ''' extensions as found.
    ''' </summary>
    Public Shared Function ConvertExtensionToContentType(Extension As String) As String
        ' Without this guard, StartsWith on the next lines would throw a NullReferenceException.
        If Extension Is Nothing Then Return Nothing
        Dim _ext As String = Extension
        ' At most one leading "*" and then at most one leading "." are removed, in that order. So
        ' "*.PDF", ".pdf" and "pdf" all become "pdf" and map to "application/pdf". ".*pdf" keeps
        ' its "*" and "..pdf" keeps one ".", so neither matches.
        If _ext.StartsWith("*") Then _ext = _ext.Remove(0, 1)
        If _ext.StartsWith(".") Then _ext = _ext.Remove(0, 1)

        ' Starts as an empty string rather than Nothing, so an unknown extension returns "" even
        ' without the Case Else below.
        Dim retstr As String = ""
        ' The extension is lowercased once, so every Case label must be written in lower case or
        ' it can never match. Select Case takes the first matching label. A label added again
        ' further down would never be reached.
        Select Case _ext.ToLower
            Case "dwg" : retstr = "application/acad"
            Case "asd" : retstr = "application/astound"
            Case "asn" : retstr = "application/astound"
            Case "tsp" : retstr = "application/dsptype"
            Case "dxf" : retstr = "application/dxf"
            Case "spl" : retstr = "application/futuresplash"
            Case "gz" : retstr = "application/gzip"
            Case "js" : retstr = "application/javascript"
            Case "json" : retstr = "application/json"
            Case "ptlk" : retstr = "application/listenup"
            Case "hqx" : retstr = "application/mac-binhex40"
            Case "mbd" : retstr = "application/mbedlet"
            Case "mif" : retstr = "application/mif"
            Case "xla" : retstr = "application/msexcel"
            Case "xls" : retstr = "application/msexcel"
            Case "hlp" : retstr = "application/mshelp"
            Case "chm" : retstr = "application/mshelp"
            Case "ppt" : retstr = "application/mspowerpoint"
            Case "ppz" : retstr = "application/mspowerpoint"
            Case "pps" : retstr = "application/mspowerpoint"
            Case "pot" : retstr = "application/mspowerpoint"
            Case "doc" : retstr = "application/msword"
            Case "dot" : retstr = "application/msword"
            ' Several executable and binary extensions share the generic octet-stream type instead
            ' of having types of their own.
            Case "bin" : retstr = "application/octet-stream"
            Case "exe" : retstr = "application/octet-stream"
            Case "com" : retstr = "application/octet-stream"
            Case "dll" : retstr = "application/octet-stream"
            Case "class" : retstr = "application/octet-stream"
            Case "oda" : retstr = "application/oda"
            Case "pdf" : retstr = "application/pdf"
            Case "ai" : retstr = "application/postscript"
            Case "eps" : retstr = "application/postscript"
            Case "ps" : retstr = "application/postscript"
            Case "rtc" : retstr = "application/rtc"
            Case "rtf" : retstr = "application/rtf"
            Case "smp" : retstr = "application/studiom"
            Case "tbk" : retstr = "application/toolbook"
            Case "vmd" : retstr = "application/vocaltec-media-desc"
            Case "vmf" : retstr = "application/vocaltec-media-file"
            Case "xlsx" : retstr = "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet"
            Case "docx" : retstr = "application/vnd.openxmlformats-officedocument.wordprocessingml.document"
            Case "htm" : retstr = "text/html"
            Case "html" : retstr = "text/html"
            Case "shtml" : retstr = "text/html"
            Case "xhtml" : retstr = "application/xhtml+xml"
            Case "xml" : retstr = "application/xml"
            Case "bcpio" : retstr = "application/x-bcpio"
            Case "z" : retstr = "application/x-compress"
            Case "cpio" : retstr = "application/x-cpio"
            Case "csh" : retstr = "application/x-csh"
            Case "dcr" : retstr = "application/x-director"
            Case "dir" : retstr = "application/x-director"
            Case "dxr" : retstr = "application/x-director"
            Case "dvi" : retstr = "application/x-dvi"
            Case "evy" : retstr = "application/x-envoy"
            Case "gtar" : retstr = "application/x-gtar"
            Case "hdf" : retstr = "application/x-hdf"
            Case "php" : retstr = "application/x-httpd-php"
            Case "phtml" : retstr = "application/x-httpd-php"
            Case "latex" : retstr = "application/x-latex"
            Case "nc" : retstr = "application/x-netcdf"
            Case "cdf" : retstr = "application/x-netcdf"
            Case "nsc" : retstr = "application/x-nschat"
            Case "sh" : retstr = "application/x-sh"
            Case "shar" : retstr = "application/x-shar"
            Case "swf" : retstr = "application/x-shockwave-flash"
            Case "cab" : retstr = "application/vnd.ms-cab-compressed"
            Case "spr" : retstr = "application/x-sprite"
            Case "sprite" : retstr = "application/x-sprite"
            Case "sit" : retstr = "application/x-stuffit"
            Case "sca" : retstr = "application/x-supercard"
            Case "sv4cpio" : retstr = "application/x-sv4cpio"
            Case "sv4crc" : retstr = "application/x-sv4crc"
            Case "tar" : retstr = "application/x-tar"
            Case "tcl" : retstr = "application/x-tcl"
            Case "tex" : retstr = "application/x-tex"
            Case "texinfo" : retstr = "application/x-texinfo"
            Case "texi" : retstr = "application/x-texinfo"
            Case "t" : retstr = "application/x-troff"
            Case "tr" : retstr = "application/x-troff"
            Case "roff" : retstr = "application/x-troff"
            Case "man" : retstr = "application/x-troff-man"
            Case "troff" : retstr = "application/x-troff-man"
            Case "me" : retstr = "application/x-troff-me"
            Case "ustar" : retstr = "application/x-ustar"
            Case "src" : retstr = "application/x-wais-source"
            Case "zip" : retstr = "application/zip"
            Case "au" : retstr = "audio/basic"
            Case "snd" : retstr = "audio/basic"
            Case "es" : retstr = "audio/echospeech"
            Case "tsi" : retstr = "audio/tsplayer"
            Case "vox" : retstr = "audio/voxware"
            Case "aif" : retstr = "audio/x-aiff"
            Case "aiff" : retstr = "audio/x-aiff"
            Case "aifc" : retstr = "audio/x-aiff"
            Case "dus" : retstr = "audio/x-dspeeh"
            Case "cht" : retstr = "audio/x-dspeeh"
            Case "mid" : retstr = "audio/x-midi"
            Case "midi" : retstr = "audio/x-midi"
            Case "mp2" : retstr = "audio/x-mpeg"
            Case "ram" : retstr = "audio/x-pn-realaudio"
            Case "ra" : retstr = "audio/x-pn-realaudio"
            Case "rpm" : retstr = "audio/x-pn-realaudio-plugin"
            Case "stream" : retstr = "audio/x-qt-stream"
            Case "wav" : retstr = "audio/x-wav"
            Case "dwf" : retstr = "drawing/x-dwf"
            Case "cod" : retstr = "image/cis-cod"
            Case "ras" : retstr = "image/cmu-raster"
            Case "fif" : retstr = "image/fif"
            Case "gif" : retstr = "image/gif"
            Case "ief" : retstr = "image/ief"
            Case "jpeg" : retstr = "image/jpeg"
            Case "jpg" : retstr = "image/jpeg"
            Case "jpe" : retstr = "image/jpeg"
            Case "png" : retstr = "image/png"
            Case "tiff" : retstr = "image/tiff"
            Case "tif" : retstr = "image/tiff"
            Case "mcf" : retstr = "image/vasa"
            Case "wbmp" : retstr = "image/vnd.wap.wbmp"
            Case "fh4" : retstr = "image/x-freehand"
            Case "fh5" : retstr = "image/x-freehand"
            Case "fhc" : retstr = "image/x-freehand"
            Case "ico" : retstr = "image/x-icon"
            Case "pnm" : retstr = "image/x-portable-anymap"
            Case "pbm" : retstr = "image/x-portable-bitmap"
            Case "pgm" : retstr = "image/x-portable-graymap"
            Case "ppm" : retstr = "image/x-portable-pixmap"
            Case "rgb" : retstr = "image/x-rgb"
            Case "xwd" : retstr = "image/x-windowdump"
            Case "xbm" : retstr = "image/x-xbitmap"
            Case "xpm" : retstr = "image/x-xpixmap"
            Case "wrl" : retstr = "model/vrml"
            Case "csv" : retstr = "text/comma-separated-values"
            Case "css" : retstr = "text/css"
            Case "txt" : retstr = "text/plain"
            Case "rtx" : retstr = "text/richtext"
            Case "tsv" : retstr = "text/tab-separated-values"
            Case "wml" : retstr = "text/vnd.wap.wml"
            Case "wmlc" : retstr = "application/vnd.wap.wmlc"
            Case "wmls" : retstr = "text/vnd.wap.wmlscript"
            Case "wmlsc" : retstr = "application/vnd.wap.wmlscriptc"
            ' This label matches when nothing is left after stripping. So Extension values of "",
            ' ".", "*" and "*." all return this type rather than the empty string used for unknown
            ' extensions.
            Case "" : retstr = "text/xml-external-parsed-entity"
            Case "etx" : retstr = "text/x-setext"
            Case "sgm" : retstr = "text/x-sgml"
            Case "sgml" : retstr = "text/x-sgml"
            Case "talk" : retstr = "text/x-speech"
            Case "spc" : retstr = "text/x-speech"
            Case "mpeg" : retstr = "video/mpeg"
            Case "mpg" : retstr = "video/mpeg"
            Case "mpe" : retstr = "video/mpeg"
            Case "qt" : retstr = "video/quicktime"
            Case "mov" : retstr = "video/quicktime"
            Case "viv" : retstr = "video/vnd.vivo"
            Case "vivo" : retstr = "video/vnd.vivo"
            Case "avi" : retstr = "video/x-msvideo"
            Case "movie" : retstr = "video/x-sgi-movie"
            Case "vts" : retstr = "workbook/formulaone"
            Case "vtts" : retstr = "workbook/formulaone"
            Case "3dmf" : retstr = "x-world/x-3dmf"
            Case "3dm" : retstr = "x-world/x-3dmf"
            Case "qd3d" : retstr = "x-world/x-3dmf"
            Case "qd3" : retstr = "x-world/x-3dmf"
            ' Sets the same empty string that retstr already holds, so unknown extensions return
            ' "".
            Case Else : retstr = ""
        End Select

        Return retstr
    End Function

    ''' <summary>
    ''' Builds a German caption for a protocol entry from a task code. Fixed codes are tried first.
    ''' Other codes follow a prefix pattern, with the task name parsed into RemoteServerTask and
    ''' shown through GetTitle. Any code that fits neither path returns "Unbekannter Vorgang".
    ''' </summary>
    Public Shared Function GetTaskNameForProtocolEntry(Task As String) As String
        ' Fixed codes are compared as whole strings and win over the prefix parsing below. So
        ' "BackupError" returns "Fehler beim Sichern" and is never parsed. A Nothing Task matches
        ' none of these labels, reaches Case Else and throws at its first StartsWith call.
        Select Case Task
            Case "Insert" : Return "Datensatz eingetragen"
            Case "Update" : Return "Datensatz aktualisiert"
            Case "Delete" : Return "Datensatz gelöscht"
            Case "NewLicenceCreatedSuccessful" : Return "Neue Lizenz erstellt"
            Case "AdminPasswordChanged" : Return "Adminpasswort geändert"
            Case "BackupSuccessful" : Return "Datenbank gesichert"
            Case "RestoreSuccessful" : Return "Datenbank wiederhergestellt"
            Case "ShrinkSuccessful" : Return "Datenbank reoganisiert"
            Case "LicenceRemovedSucessful" : Return "Lizenz entfernt"
            Case "UpdateLicenceSuccessful" : Return "Lizenz aktualisiert"
            Case "SyncDatabaseSuccessful" : Return "Datenbank abgeglichen"
            Case "UserLoggedIn" : Return "Benutzer angemeldet"
            Case "UserLoggedOut" : Return "Benutzer abgemeldet"
            Case "NewLicenceCreatedError" : Return "Fehler beim Lizenzerstellen"
            Case "BackupError" : Return "Fehler beim Sichern"
            Case "RestoreError" : Return "Fehler beim Wiederherstellen"
            Case "ShrinkError" : Return "Fehler beim Reorganisieren"
            Case "LicenceRemovedError" : Return "Fehler beim Lizenzentfernen"
            Case "UpdateLicenceError" : Return "Fehler beim Lizenzaktualisieren"
            Case "MoreProtocollSend" : Return "MORE-Protokoll Versand"
            Case "MoreProtocollSendError" : Return "Fehler beim MORE-Protokoll Versnad"
            Case "MoreSyncSuccessful" : Return "MORE-Abgleich der Lizenz"
            Case "MoreSyncError" : Return "Fehler beim MORE-Abgleich"
            Case "SyncDatabaseError" : Return "Fehler beim Datenabgleich"
            Case Else
                ' One output variable is shared by every TryParse call below, and only the branch
                ' whose prefix matched uses it. Enum.TryParse also accepts numeric text, so
                ' "Task_Start_7" parses to the value 7 even if no member has it. GetTitle then
                ' turns such values into "Fehler".
                Dim _enumval As CSStructure.RemoteServerTask
                ' Each prefix check strips exactly the prefix's length: "Error-" is 6 characters,
                ' "Task_Start_" 11, "Task_Successful_" 16 and "Task_NotSuccessful_" 19. Changing a
                ' prefix string means changing its Substring offset too. For example,
                ' "Task_Start_Licence_Backup" leaves "Licence_Backup" and returns """Sicherung"" gestartet".
                If Task.StartsWith("Error-") Then
                    ' A matching prefix with a task name that does not parse does not try the
                    ' other branches. It falls through to the final Return. For example,
                    ' "Error-Licence_Backup" returns 'Fehler bei "Sicherung"', while "Error-Foo"
                    ' returns "Unbekannter Vorgang". The doubled quotes put literal quote marks
                    ' around the title.
                    If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task.Substring(6), _enumval) Then Return "Fehler bei """ & CSFunction_Convert.GetTitle(_enumval) & """"
                ElseIf Task.StartsWith("Task_Start_") Then
                    If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task.Substring(11), _enumval) Then Return """" & CSFunction_Convert.GetTitle(_enumval) & """ gestartet"
                ElseIf Task.StartsWith("Task_Successful_") Then
                    If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task.Substring(16), _enumval) Then Return """" & CSFunction_Convert.GetTitle(_enumval) & """ erfolgreich abgeschlossen"
                ElseIf Task.StartsWith("Task_NotSuccessful_") Then
                    If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task.Substring(19), _enumval) Then Return """" & CSFunction_Convert.GetTitle(_enumval) & """ nicht erfolgreich abgeschlossen"
                Else
                    ' "Error-" codes never get here, because they are handled above. For other
                    ' codes only the part before the first "-" is parsed, so "Licence_Backup-123" returns
                    ' """Sicherung""-Info". A code starting with "-" leaves an empty name, which
                    ' does not parse.
                    If Task.Contains("-") Then
                        If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task.Substring(0, Task.IndexOf("-")), _enumval) Then Return """" & CSFunction_Convert.GetTitle(_enumval) & """-Info"
                    Else
                        ' A code without "-" is parsed whole, so "Licence_Backup" returns
                        ' '"Sicherung"-Info'. This overload of TryParse is case-sensitive, so
                        ' "licence_backup" does not parse and ends as "Unbekannter Vorgang".
                        If [Enum].TryParse(Of CSStructure.RemoteServerTask)(Task, _enumval) Then Return """" & CSFunction_Convert.GetTitle(_enumval) & """-Info"
                    End If
                End If

        End Select
        ' Reached by every code that is not a fixed label and whose task part does not parse as a
        ' RemoteServerTask.
        Return "Unbekannter Vorgang"
    End Function

    ''' <summary>
    ''' Maps each listed RemoteServerTask member to a German title. With no As clause, the return
    ''' type is Object, and the callers above join it into strings with &amp;. Any member not listed
    ''' falls to Case Else, and so do numeric values that belong to no member.
    ''' </summary>
    Public Shared Function GetTitle(_Task As CSStructure.RemoteServerTask)
        Dim title As String = String.Empty
        ' Each label compares against one enum member. Adding a member to RemoteServerTask without
        ' a label here makes its captions show "Fehler".
        Select Case _Task
            Case CSStructure.RemoteServerTask.License_GenerateReports_Periodisch : title = "wiederholende Reports"
            Case CSStructure.RemoteServerTask.License_GenerateReports_Singel : title = "einmalige Reports"
            Case CSStructure.RemoteServerTask.License_AutoPrint : title = "Automatischer Druck"
            Case CSStructure.RemoteServerTask.Licence_Shrink : title = "Lizenz reorganisieren"
            Case CSStructure.RemoteServerTask.Licence_KickUser : title = "Benutzer vom Server trennen"
            Case CSStructure.RemoteServerTask.Licence_Exist : title = "Lizenz bereits vorhanden"
            Case CSStructure.RemoteServerTask.Server_Update_FrameworkUpdateAvailable : title = "Frameworkupdate verfügbar"
            Case CSStructure.RemoteServerTask.Server_Update_NoConnectionAvailable : title = "Verbindung zum Updateserver nicht verfügbar"
            Case CSStructure.RemoteServerTask.Server_Update_Complete : title = "Updatevorgang abgeschlossen"
            Case CSStructure.RemoteServerTask.Server_Update_Error : title = "Fehler beim Updatevorgang"
            Case CSStructure.RemoteServerTask.Prg_ShowInfo : title = "Hinweis"
            Case CSStructure.RemoteServerTask.ProgramVersion : title = "Programmversion"
            Case CSStructure.RemoteServerTask.Licence_GoogleShopUpdateStart : title = "Google Shopping Update"
            Case CSStructure.RemoteServerTask.Licence_Newsletter : title = "Newsletter"
            Case CSStructure.RemoteServerTask.Licence_ArticleStockInfoSend : title = "Artikel-Bestandsinfo Versand"
            Case CSStructure.RemoteServerTask.Licence_ArticleBasePriceChange : title = "Artikel-EK-Preis Anpassung"
            Case CSStructure.RemoteServerTask.Licence_CheckAgreementEnd : title = "Vertragsverlängerung"
            Case CSStructure.RemoteServerTask.License_TwoFactAuth : title = "2-Fact-Auth."
            Case CSStructure.RemoteServerTask.Licence_AutoSendMail : title = "Automatische E-Mail Versand."
            Case CSStructure.RemoteServerTask.CalendarCleanupProcessing : title = "Kal. Prüfung und Bereinigung"
            Case CSStructure.RemoteServerTask.CalendarSyncProcessing : title = "Kal.-Sync."
            Case CSStructure.RemoteServerTask.Licence_AutoPasswortReset : title = "Automatische Passworterneuerung"
            Case CSStructure.RemoteServerTask.Underpasses : title = "Standort-Pflege"
            Case CSStructure.RemoteServerTask.Licence_DataTransfer : title = "Datenübertragung"
            Case CSStructure.RemoteServerTask.PostDataCSV_Import : title = "Post-Daten Import"
            Case CSStructure.RemoteServerTask.Exchange_365_Transfer : title = "Übertragung nach Exchange - 365"
            Case CSStructure.RemoteServerTask.Licence_DataTransferJira : title = "Übertragung von/nach JIRA"
            Case CSStructure.RemoteServerTask.License_AutoMailForDocument : title = "Automatische E-Mail von Belege"
            Case CSStructure.RemoteServerTask.License_AutoMailForEdiDocument : title = "Automatische EDI E-Mail von Belege"
            Case CSStructure.RemoteServerTask.License_ImportDocuments : title = "Beleg-Import"
            Case CSStructure.RemoteServerTask.License_EvrevoSync : title = "Evrevo-Standorte Abgleich"
            Case CSStructure.RemoteServerTask.License_EvrevoSync_Customer : title = "Evrevo-Kunden Abgleich"
            Case CSStructure.RemoteServerTask.License_EvrevoSync_Agreement : title = "Evrevo-Verträge Abgleich"
            Case CSStructure.RemoteServerTask.License_EvrevoSync_Agent : title = "Evrevo-Vertreter Abgleich"
            Case CSStructure.RemoteServerTask.License_EvrevoSync_Branche : title = "Evrevo-Branchen Abgleich"
            Case CSStructure.RemoteServerTask.ServerResetLog : title = "Protokoll zurücksetzen"
            Case CSStructure.RemoteServerTask.License_TicketSystem : title = "Ticket-System überprüfung"
            Case CSStructure.RemoteServerTask.Licence_Delete : title = "Lizenz entfernen"
            ' Returns directly instead of assigning title, which gives the same result as the
            ' other labels. This member is separate from Licence_Restore further down, which has a
            ' different title.
            Case CSStructure.RemoteServerTask.LicenceRestore : Return "Lizenz wiederherstellen"
            ' Shares its title with Licence_Delete, so protocol captions do not tell the two tasks
            ' apart.
            Case CSStructure.RemoteServerTask.LicenceExpiredDelete : title = "Lizenz entfernen"
            Case CSStructure.RemoteServerTask.Licence_DatabaseSync : title = "Datenbankabgleich"
            Case CSStructure.RemoteServerTask.Licence_Backup : title = "Sicherung"
            Case CSStructure.RemoteServerTask.Licence_Restore : title = "Wiederherstellung"
            Case CSStructure.RemoteServerTask.License_MoreProtocolSendToDeliveryman : title = "MORE - Protokoll Lieferant Versand"
            Case CSStructure.RemoteServerTask.License_MoreProtocolSend : title = "MORE - Protokoll Versand"
            Case CSStructure.RemoteServerTask.Licence_UpdateLicence : title = "Lizenz aktualisieren"
            Case Else
                ' With a debugger attached, Stop breaks into it so a member without a title is
                ' seen during development. Without one, the statement is skipped and the method
                ' goes on.
                If Debugger.IsAttached Then Stop
                ' The fallback title that callers show for any member or value with no label
                ' above.
                title = "Fehler"
        End Select

        Return title
    End Function

End Class
