Imports System.IO
Imports System.Net.NetworkInformation

Namespace Global.JalraTor.Classes.SystemInformation

    ''' <summary>
    ''' The data of this machine that the error report (getCsSysInfo) prints, read through .NET's own
    ''' APIs: Environment, DriveInfo, NetworkInterface, ComputerInfo and TimeZoneInfo, plus the
    ''' registry on Windows and /proc, /sys and /etc/os-release elsewhere. A value the system does not
    ''' give is empty or 0.
    ''' </summary>
    Public Class SystemInformationen

        ''' <summary>Same values as System.IO.DriveType.</summary>
        Public Enum DriveTypes
            ''' <summary>
            ''' LogicalDrives casts DriveInfo.DriveType straight to this enum, so each number here
            ''' must stay equal to its DriveType counterpart or drives get the wrong label.
            ''' </summary>
            Unknown = 0
            No_Root_Directory = 1
            Removable_Disk = 2
            Local_Disk = 3
            Network_Drive = 4
            Compact_Disc = 5
            RAM_Disk = 6
        End Enum

        ''' <summary>
        ''' Adapters adds one of these for every unicast address of an adapter, IPv4 and IPv6 alike.
        ''' </summary>
        Public Class IPAddresses
            Public Property address As Net.IPAddress
            ''' <summary>The IPv4 mask; 0.0.0.0 for an IPv6 address.</summary>
            Public Property subnet As Net.IPAddress
        End Class

        Public Class NetworkAdapter
            Public Property name As String
            ''' <summary>The folder of the hosts and networks files.</summary>
            Public Property databasePath As String
            Public Property DHCPEnabled As Boolean
            ''' <summary>
            ''' Created with the object so that Adapters can add addresses without a null check.
            ''' </summary>
            Public Property networkaddress As New List(Of IPAddresses)
        End Class

        Public Class LogicalDrive
            Public Property name As String
            Public Property drivetype As DriveTypes
            ''' <summary>
            ''' Defaults to an empty text because a drive that is not ready or cannot be read never
            ''' sets it; freespace and size then stay 0.
            ''' </summary>
            Public Property filesystem As String = ""
            Public Property freespace As Long
            Public Property size As Long
        End Class

        Public Class Processor
            Public Property name As String
            Public Property architecture As String
            ''' <summary>Clock speed in MHz.</summary>
            Public Property speed As Integer
        End Class

        Public Class OperatingSystemVersion
            Public Property build As Integer
            Public Property description As String
            Public Property major As Integer
            Public Property minor As Integer
            Public Property servicepackmajor As Integer
            Public Property servicepackminor As Integer
            Public Property type As String
        End Class

        Public Class TimezoneData
            Public Property standardname As String
            ''' <summary>Offset from UTC in minutes, without daylight saving.</summary>
            Public Property minoffset As Integer
        End Class

        ''' <summary>
        ''' Start fills in either ExcelVersionValue, when the registry key exists, or Error, when
        ''' reading it throws.
        ''' </summary>
        Public Class OfficeInformation
            Public Property ExcelVersionValue As String
            Public Property [Error] As Exception
        End Class

        ''' <summary>
        ''' Set once when the type is first used; every platform other than Win32NT takes the /proc,
        ''' /sys and /etc paths below.
        ''' </summary>
        Private Shared ReadOnly IsWindows As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT
        ''' <summary>
        ''' Key under HKEY_LOCAL_MACHINE that Bios, SystemManufacturer and SystemModel read through
        ''' ReadRegistry.
        ''' </summary>
        Private Const BiosKey As String = "HARDWARE\DESCRIPTION\System\BIOS"

        Private _Host As String = "localhost"
        ''' <summary>
        ''' Stays Nothing until Start runs, so the four memory functions throw a
        ''' NullReferenceException if they are called before Start.
        ''' </summary>
        Private _Memory As Microsoft.VisualBasic.Devices.ComputerInfo

        ''' <summary>Nothing where no Excel is registered (always so outside Windows).</summary>
        Public Property OfficeInfo As OfficeInformation

        ''' <summary>
        ''' Reads what the other members need. Only this machine can be read; the host name is kept
        ''' for the caller.
        ''' </summary>
        Public Sub Start(Host As String)
            _Host = Host
            _Memory = New Microsoft.VisualBasic.Devices.ComputerInfo
            ' Cleared first so a repeated Start does not keep an older result; outside Windows it
            ' remains Nothing.
            OfficeInfo = Nothing
            If IsWindows Then
                Try
                    ' GetValue("") reads the key's default value.
                    Using Key = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("Excel.Application\CurVer")
                        If Key IsNot Nothing Then OfficeInfo = New OfficeInformation With {.ExcelVersionValue = CStr(Key.GetValue(""))}
                    End Using
                Catch ex As Exception
                    ' The exception is stored rather than thrown, so a registry failure does not
                    ' stop Start.
                    OfficeInfo = New OfficeInformation With {.Error = ex}
                End Try
            End If
        End Sub

        Public Function Adapters() As List(Of NetworkAdapter)
            Dim Result As New List(Of NetworkAdapter)
            ' Every adapter gets the same folder: drivers\etc under the system directory on
            ' Windows, /etc elsewhere.
            Dim DatabasePath As String = If(IsWindows, Path.Combine(Environment.SystemDirectory, "drivers", "etc"), "/etc")
            For Each Item In NetworkInterface.GetAllNetworkInterfaces()
                Dim Properties = Item.GetIPProperties()
                ' Interfaces without any unicast address are left out of the result entirely.
                If Properties.UnicastAddresses.Count = 0 Then Continue For
                Dim Adapter As New NetworkAdapter With {.name = If(String.IsNullOrEmpty(Item.Description), Item.Name, Item.Description), .databasePath = DatabasePath}
                Try
                    ' GetIPv4Properties can throw, for example for an interface without IPv4; such
                    ' an adapter then reports DHCP as off.
                    Adapter.DHCPEnabled = Properties.GetIPv4Properties().IsDhcpEnabled
                Catch ex As Exception
                    Adapter.DHCPEnabled = False
                End Try
                For Each Address In Properties.UnicastAddresses
                    ' IPAddress.Any is 0.0.0.0. It stays the mask for IPv6 addresses and whenever
                    ' reading IPv4Mask throws.
                    Dim Mask As Net.IPAddress = Net.IPAddress.Any
                    Try
                        If Address.IPv4Mask IsNot Nothing Then Mask = Address.IPv4Mask
                    Catch ex As Exception
                    End Try
                    Adapter.networkaddress.Add(New IPAddresses With {.address = Address.Address, .subnet = Mask})
                Next
                Result.Add(Adapter)
            Next
            Return Result
        End Function

        Public Function Bios() As String
            ' Trim removes the joining space when a part is missing. For example, an empty vendor
            ' with version "1.2" gives " 1.2", which becomes "1.2", and two empty parts give "".
            If IsWindows Then Return (ReadRegistry(BiosKey, "BIOSVendor") & " " & ReadRegistry(BiosKey, "BIOSVersion")).Trim
            Return (ReadFileText("/sys/class/dmi/id/bios_vendor") & " " & ReadFileText("/sys/class/dmi/id/bios_version")).Trim
        End Function

        Public Function ComputerName() As String
            Return Environment.MachineName
        End Function

        Public Function Domain() As String
            ' Falls back to the user's domain when the machine has no DNS domain name.
            Dim Name As String = IPGlobalProperties.GetIPGlobalProperties().DomainName
            Return If(String.IsNullOrEmpty(Name), Environment.UserDomainName, Name)
        End Function

        Public Function TotalPhysicalMemory() As ULong
            ' ComputerInfo reports memory sizes in bytes.
            Return _Memory.TotalPhysicalMemory
        End Function

        Public Function FreePhysicalMemory() As ULong
            Return _Memory.AvailablePhysicalMemory
        End Function

        Public Function TotalVirtualMemory() As ULong
            Return _Memory.TotalVirtualMemory
        End Function

        Public Function FreeVirtualMemory() As ULong
            Return _Memory.AvailableVirtualMemory
        End Function

        Public Function Locale() As String
            Return Globalization.CultureInfo.CurrentCulture.Name
        End Function

        Public Function LogicalDrives() As List(Of LogicalDrive)
            Dim Result As New List(Of LogicalDrive)
            For Each Item In DriveInfo.GetDrives()
                Dim Drive As New LogicalDrive With {.name = Item.Name, .drivetype = CType(Item.DriveType, DriveTypes)}
                Try
                    ' A drive that is not ready, such as an empty card reader, is still listed,
                    ' with an empty file system and zero sizes.
                    If Item.IsReady Then
                        Drive.filesystem = Item.DriveFormat
                        ' TotalFreeSpace counts all free space on the drive, not only what the
                        ' current user's quota allows.
                        Drive.freespace = Item.TotalFreeSpace
                        Drive.size = Item.TotalSize
                    End If
                Catch ex As Exception
                    ' A drive that cannot be read keeps its name and type only.
                End Try
                Result.Add(Drive)
            Next
            Return Result
        End Function

        Public Function NumberOfProcessors() As Integer
            Return Environment.ProcessorCount
        End Function

        Public ReadOnly Property Processors As List(Of Processor)
            Get
                ' The list always holds exactly one entry. On Windows it describes processor 0
                ' from the registry; elsewhere it uses the first matching lines in /proc/cpuinfo.
                ' The architecture is the operating system's, not read from the processor.
                Dim Item As New Processor With {.architecture = Runtime.InteropServices.RuntimeInformation.OSArchitecture.ToString()}
                If IsWindows Then
                    Const CpuKey As String = "HARDWARE\DESCRIPTION\System\CentralProcessor\0"
                    Item.name = ReadRegistry(CpuKey, "ProcessorNameString")
                    ' Val reads the leading number and gives 0 for an empty text. For example, a
                    ' cpuinfo value of "2399.998" becomes 2399.998, and CInt rounds that to 2400.
                    Item.speed = CInt(Val(ReadRegistry(CpuKey, "~MHz")))
                Else
                    Item.name = ReadKeyValue("/proc/cpuinfo", "model name", ":"c)
                    Item.speed = CInt(Val(ReadKeyValue("/proc/cpuinfo", "cpu MHz", ":"c)))
                End If
                Return New List(Of Processor) From {Item}
            End Get
        End Property

        Public Function OSManufacturer() As String
            If IsWindows Then Return "Microsoft Corporation"
            ' os-release values may be quoted, so NAME="Example Linux" becomes Example Linux.
            Return ReadKeyValue("/etc/os-release", "NAME", "="c).Trim(""""c)
        End Function

        Public Function OSName() As String
            Dim Name As String
            If IsWindows Then
                Name = ReadRegistry("SOFTWARE\Microsoft\Windows NT\CurrentVersion", "ProductName")
            Else
                Name = ReadKeyValue("/etc/os-release", "PRETTY_NAME", "="c).Trim(""""c)
            End If
            ' When the registry or os-release gives nothing, the runtime's own version string is
            ' used instead.
            Return If(Name = "", Environment.OSVersion.VersionString, Name)
        End Function

        Public Function OSVersion() As OperatingSystemVersion
            Dim OS = Environment.OSVersion
            ' An undefined Revision is -1, which makes MajorRevision and MinorRevision -1 as well;
            ' Math.Max turns that into 0.
            Return New OperatingSystemVersion With {
                .build = OS.Version.Build,
                .description = OS.VersionString,
                .major = OS.Version.Major,
                .minor = OS.Version.Minor,
                .servicepackmajor = Math.Max(0, CInt(OS.Version.MajorRevision)),
                .servicepackminor = Math.Max(0, CInt(OS.Version.MinorRevision)),
                .type = OS.Platform.ToString()}
        End Function

        ''' <summary>Size of the page files (Windows) or swap space (Linux) in bytes.</summary>
        Public Function PageFileSize() As Long
            If IsWindows Then
                Dim Size As Long = 0
                ' Only a pagefile.sys at the root of each drive is counted, by its current file
                ' length. Drives that throw when read are skipped by the empty Catch.
                For Each Item In DriveInfo.GetDrives()
                    Try
                        Dim PageFile As New FileInfo(Path.Combine(Item.Name, "pagefile.sys"))
                        If PageFile.Exists Then Size += PageFile.Length
                    Catch ex As Exception
                    End Try
                Next
                Return Size
            End If
            ' A /proc/meminfo line reads like "SwapTotal:  2097148 kB". Val stops at the space and
            ' gives 2097148, which multiplied by 1024 is 2147479552 bytes. A missing line gives 0.
            Return CLng(Val(ReadKeyValue("/proc/meminfo", "SwapTotal", ":"c))) * 1024
        End Function

        Public Function WindowsDirectory() As String
            ' Unlike most members, this one has no platform check.
            Return Environment.GetFolderPath(Environment.SpecialFolder.Windows)
        End Function

        Public Function SystemManufacturer() As String
            If IsWindows Then Return ReadRegistry(BiosKey, "SystemManufacturer")
            Return ReadFileText("/sys/class/dmi/id/sys_vendor")
        End Function

        Public Function SystemModel() As String
            If IsWindows Then Return ReadRegistry(BiosKey, "SystemProductName")
            Return ReadFileText("/sys/class/dmi/id/product_name")
        End Function

        Public Function SystemType() As String
            ' For example, an X64 architecture gives "X64-based PC".
            Return Runtime.InteropServices.RuntimeInformation.OSArchitecture.ToString() & "-based PC"
        End Function

        Public Function Timezone() As TimezoneData
            ' BaseUtcOffset ignores daylight saving. For example, UTC+01:00 gives 60 and UTC-05:30
            ' gives -330, whatever the season.
            Return New TimezoneData With {
                .standardname = TimeZoneInfo.Local.StandardName,
                .minoffset = CInt(TimeZoneInfo.Local.BaseUtcOffset.TotalMinutes)}
        End Function

        ''' <summary>
        ''' Reads only under HKEY_LOCAL_MACHINE. A missing key, a missing value or any exception all
        ''' give "". A DWORD value such as ~MHz turns into its decimal text through CStr, which is
        ''' why callers can pass the result to Val.
        ''' </summary>
        Private Shared Function ReadRegistry(KeyPath As String, ValueName As String) As String
            Try
                Using Key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyPath)
                    If Key Is Nothing Then Return ""
                    Return CStr(If(Key.GetValue(ValueName), "")).Trim
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Shared Function ReadFileText(FileName As String) As String
            Try
                ' A missing file or a failed read gives ""; Trim drops the trailing newline of
                ' single-line files such as those under /sys/class/dmi/id.
                If File.Exists(FileName) Then Return File.ReadAllText(FileName).Trim
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ''' <summary>The value of the first "key: value" (or key=value) line with this key.</summary>
        Private Shared Function ReadKeyValue(FileName As String, Key As String, Separator As Char) As String
            ' Splits on line feeds only, and Trim removes any leftover carriage return or tabs.
            ' The key must match exactly and with the same case once trimmed, and the first
            ' matching line wins.
            For Each Line In ReadFileText(FileName).Split(ControlChars.Lf)
                Dim Index As Integer = Line.IndexOf(Separator)
                ' Index > 0 skips lines that begin with the separator. The value is everything
                ' after the first separator, so in "A=b=c" the key "A" gives "b=c".
                If Index > 0 AndAlso Line.Substring(0, Index).Trim = Key Then Return Line.Substring(Index + 1).Trim
            Next
            Return ""
        End Function

    End Class

End Namespace
