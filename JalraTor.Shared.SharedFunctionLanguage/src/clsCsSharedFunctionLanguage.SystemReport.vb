' Builds a plain-text diagnostic report and supplies small helpers that turn enum values or raw
' strings into display text. getCsSysInfo works in a fixed order: the class's own version, the
' licence state, the workflow user, then a SystemInformationen object started once for the local
' machine. Most of the content is appended as titled sections framed by dash and underscore rules.
' The error details and the network adapter list appear only when an exception is passed in. The
' other functions return localized folder and VoIP names from CSLanguage, a fixed server label,
' and text cleaned for use as a file name.
Imports System.Text
Imports JalraTor.Language.CSLanguageInit
Imports JalraTor.[Shared].SharedStructure.CSStructure

Partial Public Class clsCsSharedFunctionLanguage

	''' <summary>
	''' Kinds of text input with their numeric codes. Volume and Volume_meter share 23, and
	''' Dimensions and Dimensions_meter share 25, so each pair is an alias that a Select Case or
	''' ToString cannot tell apart. The codes are not in ascending order (Day is 15).
	''' </summary>
	Public Enum TextboxArt_Enum As Integer

		None = 0

		''' <summary>Normale Textbox</summary>
		Normal = 1

		''' <summary>Lange Notizen wenn mehrere Zeilen</summary>
		Memo = 2

		''' <summary>Alles was nur eine Zahl darstellt, Telefon etc.</summary>
		Numeric = 3

		''' <summary>Alles was mit Zahlen gemeint ist (Maßeinheit)</summary>
		Number = 4

		''' <summary>EMailadressen</summary>
		Mail = 5

		''' <summary>Webseiten</summary>
		Url = 6

		''' <summary>Telefonnummern</summary>
		Phone = 7

		''' <summary>Dateipfad</summary>
		File = 8

		''' <summary>Suchfeld</summary>
		Search = 9

		''' <summary>Datum/Tage</summary>
		Day = 15

		''' <summary>Prozentanteil (Nachlass/Skonto)</summary>
		Percent_Allowance = 10

		''' <summary>Prozentanteil (Vergütung)</summary>
		Percent_Provision = 11

		''' <summary>Prozentanteil (Mehrwertsteuer)</summary>
		Percent_SalesTax = 12

		''' <summary>Prozentanteil (Aufschlag)</summary>
		Percent_Addition = 13

		''' <summary>MemoFeld</summary>
		Lot = 20

		''' <summary>Geld/EURO</summary>
		Currency_Euro = 21

		''' <summary>Gewicht</summary>
		Weight = 22

		''' <summary>Volumen</summary>
		Volume = 23

		''' <summary>Volumen (Kubikmeter)</summary>
		Volume_meter = 23

		''' <summary>Volumen (Kubikzentimeter)</summary>
		Volume_centimeter = 51

		''' <summary>Volumen (Kubikmillimeter)</summary>
		Volume_millimeter = 52

		''' <summary>Abmessung</summary>
		Dimensions = 25

		''' <summary>Abmessung (Meter)</summary>
		Dimensions_meter = 25

		''' <summary>Abmessung (Zentimeter)</summary>
		Dimensions_centimeter = 26

		''' <summary>Abmessung (Millimeter)</summary>
		Dimensions_millimeter = 27

	End Enum

#If False Then ' enumTicketState is SharedStructure's CSStructure.enumTicketState (same members and values); this copy hid it and stays out of the build.
	Enum enumTicketState
		None = 0
		Opened = 10
		[Open_InternIsWaiting] = 20
		Open_InProcess = 30
		Closed = 40
		Closed_Automatic = 50
	End Enum
#End If

	Enum enumSendAutoMailCharacter
		None = 0
		[Error] = 1
		Report = 2
		Word = 3
	End Enum

	''' <summary>
	''' Writes the report top to bottom into one StringBuilder and returns the builder itself, so
	''' the caller can still edit it. Passing Nothing leaves out the exception and network adapter
	''' sections. The other sections are written either way, except OfficeInfo, which depends on
	''' CSystemInfo.
	''' </summary>
	Public Function getCsSysInfo(Optional tmpEx As Exception = Nothing) As StringBuilder

		Dim returnString As New StringBuilder

		Dim CSystemInfo As New Classes.SystemInformation.SystemInformationen()
		' Start is called with "localhost" before any CSystemInfo value is read, and this one
		' object serves every hardware section below.
		CSystemInfo.Start("localhost")

		returnString.AppendLine("Versionsinformation:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		returnString.AppendLine("   Version: " + Me.VersionInfo)
		returnString.AppendLine("____________________________________________________________________________")
		returnString.AppendLine("")

		returnString.AppendLine("Lizenzinformationen:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		' A missing Company1 is taken to mean the licence data was never loaded, so the whole
		' licence block is replaced by a single not-logged-in line.
		If Not clsLicenceData.clsAddress_Licence.Company1 Is Nothing Then
			returnString.AppendLine("Lizenz-Nummer: " + clsLicenceData.LicenceNumber)
			returnString.AppendLine("Firma:")
			returnString.AppendLine("   " + clsLicenceData.clsAddress_Licence.Company1)
			' Empty address parts still produce an indented line, because concatenating Nothing
			' with a string in Visual Basic yields just the prefix.
			returnString.AppendLine("   " + clsLicenceData.clsAddress_Licence.Company2)
			returnString.AppendLine("   " + clsLicenceData.clsAddress_Licence.Company3)
			returnString.AppendLine("   " + clsLicenceData.clsAddress_Licence.clsCity.clsPostCodeStreet.Street)
			returnString.AppendLine("   " + clsLicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode + " " + clsLicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.City)

			returnString.AppendLine("Vorhandene Module:")

			Dim tmpModuleExists As String

			' Each licence flag becomes "vorhanden" or "nicht vorhanden". tmpModuleExists is
			' reassigned before every line, so each module's text depends only on its own flag.
			If clsLicenceData.clsLicenceAuthority.ModuleDataCustomer = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Kunde: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataDistributor = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Lieferant: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataAgent = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Vertreter: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataAssociation = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Verband:" + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataUser = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Mitarbeiter:" + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataProducer = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Hersteller:" + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleDataArticle = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Artikel: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleCommercialAgency = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Handelsvertretung: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleBilling = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Faktura: " + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleCash = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Kasse:" + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleStock = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Lager (mehrere):" + tmpModuleExists)

			If clsLicenceData.clsLicenceAuthority.ModuleAgreement = True Then tmpModuleExists = "vorhanden" Else tmpModuleExists = "nicht vorhanden"
			returnString.AppendLine("   Vertragsverwaltung:" + tmpModuleExists)
		Else
			returnString.AppendLine("Login-Vorgang nicht stattgefunden")
		End If
		' This closing rule is written after both the licence block and the not-logged-in line.
		returnString.AppendLine("____________________________________________________________________________")
		returnString.AppendLine("")

		returnString.AppendLine("Benutzerinformation:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		' Null-conditional access: if either the workflow user or its main user is Nothing, the
		' line ends right after the label instead of throwing.
		returnString.AppendLine("   Benutzer: " + clsWorkflowUser?.clsMain_User?.MatchCode)
		returnString.AppendLine("____________________________________________________________________________")
		returnString.AppendLine("")

		returnString.AppendLine("Serverinformation:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		' The server line shows the constant text built by ComposeFixedLabel, not a value read at
		' run time.
		returnString.AppendLine("   Server: " + ComposeFixedLabel())
		returnString.AppendLine("____________________________________________________________________________")
		returnString.AppendLine("")

		returnString.AppendLine("Information zur Reproduktion des Fehlers:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		' The token is written literally and nothing in this method replaces it, so any customer
		' text has to be substituted into the returned builder.
		returnString.AppendLine("#CustomerErrorInfo#")
		returnString.AppendLine("____________________________________________________________________________")
		returnString.AppendLine("")

		If tmpEx IsNot Nothing Then
			returnString.AppendLine("Fehlerinformationen:")
			returnString.AppendLine("----------------------------------------------------------------------------")
			returnString.AppendLine("Fehler:")
			' Module and number come from the Visual Basic Err object, not from tmpEx. They show
			' whatever error Err last recorded, which need not be this exception.
			returnString.AppendLine("   Fehler in Modul : " + Err.Source)
			returnString.AppendLine("   Fehlernummer    : " + CStr(Err.Number))
			returnString.AppendLine("   Fehlertyp       : " + tmpEx.GetType().FullName)
			returnString.AppendLine("   Fehlermeldung   : " + tmpEx.Message)
			' TargetSite and StackTrace are Nothing for an exception that was created but never
			' thrown, so both fall back to an empty string.
			returnString.AppendLine("   Quelle          : " + If(tmpEx?.TargetSite IsNot Nothing, tmpEx?.TargetSite?.Name, ""))
			returnString.AppendLine("   Fehlerinfo      : " + If(Not String.IsNullOrWhiteSpace(tmpEx?.StackTrace), tmpEx?.StackTrace?.Trim(), ""))
			returnString.AppendLine("____________________________________________________________________________")
			returnString.AppendLine("")

			'System Network Adapters
			Try
				returnString.AppendLine("Netzwerkadapter:")
				returnString.AppendLine("----------------------------------------------------------------------------")
				' For each adapter: name, database path and DHCP flag, then one address and subnet
				' pair per entry in networkaddress, closed by an underscore rule.
				For Each networkAdapter As Classes.SystemInformation.SystemInformationen.NetworkAdapter In CSystemInfo.Adapters()
					returnString.AppendLine("Name: " + networkAdapter.name)
					returnString.AppendLine("   Datenbankpfad: " + networkAdapter.databasePath)
					returnString.AppendLine("   DHCP Enabled: " + networkAdapter.DHCPEnabled.ToString())

					For Each networkaddress As Classes.SystemInformation.SystemInformationen.IPAddresses In networkAdapter.networkaddress

						returnString.AppendLine("   IP-Adresse: " + networkaddress.address.ToString())
						returnString.AppendLine("   Subnet: " + networkaddress.subnet.ToString())
					Next
					returnString.AppendLine("____________________________________________________________________________")
				Next
			Catch ex As Exception
			End Try
			' This rule and the blank line close the error block and are written even when the
			' adapter listing stopped partway.
			returnString.AppendLine("____________________________________________________________________________")
			returnString.AppendLine("")
		End If

		' When OfficeInfo is absent, the section is skipped. When it is present, a recorded error
		' is printed in place of the registry Excel version.
		If CSystemInfo.OfficeInfo IsNot Nothing Then
			returnString.AppendLine("OfficeInfo:")
			returnString.AppendLine("----------------------------------------------------------------------------")
			If CSystemInfo.OfficeInfo.Error IsNot Nothing Then
				returnString.AppendLine("    Error: " + CSystemInfo.OfficeInfo.Error.ToString())
			Else
				returnString.AppendLine("    Reg.-ExcelVersion: " + CSystemInfo.OfficeInfo.ExcelVersionValue)
			End If
			returnString.AppendLine("____________________________________________________________________________")
			returnString.AppendLine("")
		End If

		' These machine values are read outside any Try, so an exception from CSystemInfo here
		' reaches the caller and no report is returned.
		returnString.AppendLine("Bios: " + CSystemInfo.Bios())
		returnString.AppendLine("Computername: " + CSystemInfo.ComputerName())
		returnString.AppendLine("Domain: " + CSystemInfo.Domain())
		returnString.AppendLine("TotalPhysicalMemory: " + CStr(CSystemInfo.TotalPhysicalMemory()))
		returnString.AppendLine("FreePhysicalMemory: " + CStr(CSystemInfo.FreePhysicalMemory()))
		returnString.AppendLine("TotalVirtualMemory: " + CStr(CSystemInfo.TotalVirtualMemory()))
		returnString.AppendLine("FreeVirtualMemory: " + CStr(CSystemInfo.FreeVirtualMemory()))
		returnString.AppendLine("Locale: " + CSystemInfo.Locale())

		returnString.AppendLine("Logische Laufwerke:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		' Each logical drive gets its name, type, file system, free space and size, followed by an
		' underscore rule.
		For Each logicaldrive As Classes.SystemInformation.SystemInformationen.LogicalDrive In CSystemInfo.LogicalDrives()
			returnString.AppendLine("Name: " + logicaldrive.name)

			' Only the listed drive types write a Typ line; any other value leaves that drive
			' without one.
			Select Case logicaldrive.drivetype
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.Compact_Disc
					returnString.AppendLine("   Typ: Compact_Disc")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.Local_Disk
					returnString.AppendLine("   Typ: Local_Disk")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.Network_Drive
					returnString.AppendLine("   Typ: Network_Drive")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.No_Root_Directory
					returnString.AppendLine("   Typ: No_Root_Directory")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.RAM_Disk
					returnString.AppendLine("   Typ: RAM_Disk")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.Removable_Disk
					returnString.AppendLine("   Typ: Removable_Disk")
				Case Classes.SystemInformation.SystemInformationen.DriveTypes.Unknown
					returnString.AppendLine("   Typ: Unknown")
			End Select

			returnString.AppendLine("   Dateisystem: " + logicaldrive.filesystem)
			returnString.AppendLine("   Freierspeicher: " + CStr(logicaldrive.freespace))
			returnString.AppendLine("   Größe: " + CStr(logicaldrive.size))
			returnString.AppendLine("____________________________________________________________________________")
		Next
		returnString.AppendLine("")
		returnString.AppendLine("Anzahl der Prozessoren: " + CStr(CSystemInfo.NumberOfProcessors()))

		returnString.AppendLine("Prozessoren:")
		returnString.AppendLine("----------------------------------------------------------------------------")
		For Each processor As Classes.SystemInformation.SystemInformationen.Processor In CSystemInfo.Processors
			returnString.AppendLine("   Name: " + processor.name)
			returnString.AppendLine("   Architektur: " + processor.architecture)
			returnString.AppendLine("   Geschwindigkeit: " + CStr(processor.speed))
			returnString.AppendLine("____________________________________________________________________________")
		Next
		returnString.AppendLine("Betriebssystem Hersteller: " + CSystemInfo.OSManufacturer())
		returnString.AppendLine("Betriebssystem: " + CSystemInfo.OSName())
		' The "Betriebssystem Version" line carries the build number. Description, major, minor
		' and service pack numbers follow as indented lines, each taken from a new OSVersion()
		' call.
		returnString.AppendLine("Betriebssystem Version: " + CStr(CSystemInfo.OSVersion().build))
		returnString.AppendLine("   Description: " + CSystemInfo.OSVersion().description)
		returnString.AppendLine("   Major: " + CStr(CSystemInfo.OSVersion().major))
		returnString.AppendLine("   Minor: " + CStr(CSystemInfo.OSVersion().minor))
		returnString.AppendLine("   Servicepack Major: " + CStr(CSystemInfo.OSVersion().servicepackmajor))
		returnString.AppendLine("   Servicepack Minor: " + CStr(CSystemInfo.OSVersion().servicepackminor))
		returnString.AppendLine("   Type: " + CSystemInfo.OSVersion().type)

		returnString.AppendLine("PageFileSize: " + CStr(CSystemInfo.PageFileSize()))
		returnString.AppendLine("WindowsDirectory: " + CSystemInfo.WindowsDirectory())
		returnString.AppendLine("SystemManufacturer: " + CSystemInfo.SystemManufacturer())
		returnString.AppendLine("SystemModel: " + CSystemInfo.SystemModel())
		returnString.AppendLine("SystemType: " + CSystemInfo.SystemType())

		' The time zone is shown as its standard name followed by minoffset, joined by a space.
		returnString.AppendLine("Timezone: " + CSystemInfo.Timezone().standardname + " " + CStr(CSystemInfo.Timezone().minoffset))
		returnString.AppendLine("")

		Return returnString
	End Function

	''' <summary>
	''' Builds the five-character server label from five two-byte arrays. Each array holds one
	''' little-endian UTF-16 code unit with a zero high byte, so Encoding.Unicode.GetChars turns it
	''' into exactly one char, taken at index 0.
	''' </summary>
	Public Function ComposeFixedLabel() As String
		Dim firstBytes(1) As Byte
		firstBytes(0) = &H43 ' C
		firstBytes(1) = &H0

		Dim secondBytes(1) As Byte
		secondBytes(0) = &H53 ' S
		secondBytes(1) = &H0

		Dim thirdBytes(1) As Byte
		thirdBytes(0) = &H53 ' S
		thirdBytes(1) = &H0

		Dim fourthBytes(1) As Byte
		fourthBytes(0) = &H51 ' Q
		fourthBytes(1) = &H0

		Dim fifthBytes(1) As Byte
		fifthBytes(0) = &H4C ' L
		fifthBytes(1) = &H0

		' In Visual Basic, + on Char operands concatenates them, so the five chars are joined in
		' array order into one String.
		Return System.Text.Encoding.Unicode.GetChars(firstBytes)(0) + _
				System.Text.Encoding.Unicode.GetChars(secondBytes)(0) + _
				System.Text.Encoding.Unicode.GetChars(thirdBytes)(0) + _
				System.Text.Encoding.Unicode.GetChars(fourthBytes)(0) + _
				System.Text.Encoding.Unicode.GetChars(fifthBytes)(0)
	End Function

	''' <summary>
	''' Makes text usable as a file or folder name. Slashes, backslash, colon, asterisk, question
	''' mark, angle brackets and pipe become spaces. Double quotes, low quotation marks and several
	''' control characters become apostrophes, and tab and a few other control characters are
	''' removed. Example: "A/B:C?" becomes "A B C ". value is ByRef but never assigned, and a
	''' Nothing value throws on the first Replace.
	''' </summary>
	Public Function convertToFileSystem(ByRef value As String) As String
		Return value.Replace(":", " ").Replace("\", " ").Replace("/", " ").Replace(":", " ").Replace("*", " ").Replace("?", " ") _
					.Replace("""", "'").Replace("„", "'").Replace("""", "'").Replace(Chr(1), "'").Replace(Chr(19), "'").Replace(Chr(28), "'") _
							.Replace(Chr(30), "'").Replace("""", "'").Replace(Chr(9), "").Replace(Chr(8), "").Replace(Chr(3), "").Replace(Chr(25), "") _
									.Replace(">", " ").Replace("<", " ").Replace("|", " ")

	End Function

	''' <summary>
	''' Maps a folder kind to its localized display name from CSLanguage. BaseFolder is the only
	''' case that returns the caller's BaseFolderName unchanged.
	''' </summary>
	Public Function GetSpecialFolder(ByVal FolderIdKey As enumFolder, ByVal BaseFolderName As String) As String

		Select Case FolderIdKey
			Case enumFolder.EventTypeFolder : Return CSLanguage.Message_MainBriefcaseEventTypeFolderName
			Case enumFolder.AgreementFolder : Return CSLanguage.Message_MainBriefAgreementFolderName
			Case enumFolder.BankConnectionFolder : Return CSLanguage.Message_MainBriefBankConnectionFolderName
			Case enumFolder.CollectiveBillFolder : Return CSLanguage.Message_MainBriefDocumentCollectiveBillFolderName
			Case enumFolder.DocumentFolder : Return CSLanguage.Message_MainBriefDocumentFolderName
			Case enumFolder.EventFolder : Return CSLanguage.Message_MainBriefEventFolderName
			Case enumFolder.GoodsMovmentFolder : Return CSLanguage.Message_MainBriefInwardGoodsMovementFolderName
			Case enumFolder.TicketFolder : Return CSLanguage.Message_MainBriefTicketFolderName

			Case enumFolder.BaseFolder : Return BaseFolderName

			' Unmapped folder kinds stop in the debugger when one is attached, and in every case
			' return an empty string.
			Case Else
				If Debugger.IsAttached Then Debugger.Break()
				Return String.Empty
		End Select
	End Function

	''' <summary>
	''' Only Forwarding has a display text, taken from its CSLanguage entry; every other action
	''' yields an empty string.
	''' </summary>
	Public Function getVoIPPhoneConfigActionFromEnum(ByVal value As enumVoIPKeyboardConfigAction) As String
		Select Case value
			Case enumVoIPKeyboardConfigAction.Forwarding
				Return CSLanguage.rad_VoIP_PhoneConfig_Action_Forwarding.Text
		End Select
		Return ""
	End Function

	''' <summary>
	''' Cold and Warm map to the Text of their CSLanguage entries; any other type yields an empty
	''' string.
	''' </summary>
	Public Function getVoIPPhoneConfigActionTypeFromEnum(ByVal value As enumVoIPKeyboardConfigActionType) As String
		Select Case value
			Case enumVoIPKeyboardConfigActionType.Cold
				Return CSLanguage.rad_VoIP_PhoneConfig_ActionType_Cold.Text
			Case enumVoIPKeyboardConfigActionType.Warm
				Return CSLanguage.rad_VoIP_PhoneConfig_ActionType_Warm.Text
		End Select
		Return ""
	End Function

End Class
