' Stand-in for Windows, the program's host, under Mono: it writes the registry keys that the
' System Info tab reads and serves the Memory and LogicalDisk counters from /proc, then runs the
' program named on its command line in this same process, because Mono keeps custom counters
' per process.
Public Module WindowsHost
    Private AvailableMBytes, DiskWriteTime, FreeSpace, DiskSecPerTransfer As PerformanceCounter
    Private LastWriteMs, LastTransferMs, LastTransfers As Long
    Private LastRefresh As DateTime

    Sub Main(ByVal args() As String)
        If Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH") Is Nothing Then
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "WindowsHost-registry"))
        End If
        WriteHardwareKeys()
        CreateCounters()
        Dim refresher As New Thread(AddressOf RefreshCounters)
        refresher.IsBackground = True
        refresher.Start()
        AppDomain.CurrentDomain.ExecuteAssembly(args(0))
    End Sub

    Private Sub WriteHardwareKeys()
        ' The first processor's block of /proc/cpuinfo ends at its first empty line.
        Dim cpu As New Dictionary(Of String, String)
        For Each line In File.ReadLines("/proc/cpuinfo")
            If line.Trim() = "" Then Exit For
            Dim colon = line.IndexOf(":"c)
            If colon > 0 Then cpu(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
        Next
        Dim key = Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0")
        If cpu.ContainsKey("vendor_id") Then key.SetValue("VendorIdentifier", cpu("vendor_id"))
        If cpu.ContainsKey("model name") Then key.SetValue("ProcessorNameString", cpu("model name"))
        If cpu.ContainsKey("cpu family") And cpu.ContainsKey("model") And cpu.ContainsKey("stepping") Then
            ' Windows puts the architecture, such as Intel64 or x86, in front of Family in this
            ' value; the stub writes no such word, so its text begins with Family.
            key.SetValue("Identifier", "Family " & cpu("cpu family") & " Model " & cpu("model") & " Stepping " & cpu("stepping"))
        End If
        If cpu.ContainsKey("cpu MHz") Then
            ' Windows stores the processor's rated speed here, while cpu MHz in /proc/cpuinfo is
            ' the first core's current clock, so this value can change from run to run.
            key.SetValue("~MHz", CInt(Double.Parse(cpu("cpu MHz"), CultureInfo.InvariantCulture)), RegistryValueKind.DWord)
        End If
        key.Close()
        key = Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\BIOS")
        For Each pair In {"SystemProductName:product_name", "BIOSVendor:bios_vendor", "BIOSVersion:bios_version", "BIOSReleaseDate:bios_date"}
            Dim source = "/sys/class/dmi/id/" & pair.Split(":"c)(1)
            If File.Exists(source) Then key.SetValue(pair.Split(":"c)(0), File.ReadAllText(source).Trim())
        Next
        key.Close()
    End Sub

    ''' <summary>
    ''' Creates the Memory and LogicalDisk counters; the tests' host uses it too.
    ''' </summary>
    Public Sub CreateCounters()
        Dim memory As New CounterCreationDataCollection
        memory.Add(New CounterCreationData("Available MBytes", "", PerformanceCounterType.NumberOfItems64))
        PerformanceCounterCategory.Create("Memory", "", PerformanceCounterCategoryType.SingleInstance, memory)
        Dim disk As New CounterCreationDataCollection
        For Each name In {"% Disk Write Time", "% Free Space", "Avg. Disk sec/Transfer"}
            disk.Add(New CounterCreationData(name, "", PerformanceCounterType.NumberOfItems64))
        Next
        PerformanceCounterCategory.Create("LogicalDisk", "", PerformanceCounterCategoryType.MultiInstance, disk)
        AvailableMBytes = New PerformanceCounter("Memory", "Available MBytes", False)
        DiskWriteTime = New PerformanceCounter("LogicalDisk", "% Disk Write Time", "_Total", False)
        FreeSpace = New PerformanceCounter("LogicalDisk", "% Free Space", "_Total", False)
        DiskSecPerTransfer = New PerformanceCounter("LogicalDisk", "Avg. Disk sec/Transfer", "_Total", False)
    End Sub

    Private Sub RefreshCounters()
        Do
            For Each line In File.ReadLines("/proc/meminfo")
                If line.StartsWith("MemAvailable:") Then AvailableMBytes.RawValue = Long.Parse(line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(1)) \ 1024
            Next
            Dim total As Long = 0, free As Long = 0
            For Each drive In DriveInfo.GetDrives()
                If drive.DriveType = DriveType.Fixed AndAlso drive.IsReady AndAlso drive.TotalSize > 0 Then
                    total += drive.TotalSize
                    free += drive.TotalFreeSpace
                End If
            Next
            If total > 0 Then FreeSpace.RawValue = free * 100 \ total
            ' /proc/diskstats, whole disks (those in /sys/block) only: reads completed, ms reading,
            ' writes completed and ms writing are fields 4, 7, 8 and 11.
            Dim writeMs As Long = 0, transferMs As Long = 0, transfers As Long = 0
            For Each line In File.ReadLines("/proc/diskstats")
                Dim f = line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                If Directory.Exists("/sys/block/" & f(2)) Then
                    transfers += Long.Parse(f(3)) + Long.Parse(f(7))
                    transferMs += Long.Parse(f(6)) + Long.Parse(f(10))
                    writeMs += Long.Parse(f(10))
                End If
            Next
            Dim now = DateTime.UtcNow
            If LastRefresh <> DateTime.MinValue Then
                DiskWriteTime.RawValue = (writeMs - LastWriteMs) * 100 \ Math.Max(1, CLng((now - LastRefresh).TotalMilliseconds))
                ' A custom counter holds whole numbers here, so the average is in whole seconds.
                If transfers > LastTransfers Then
                    ' On Windows this counter gives fractions of a second, such as about 0.005 for
                    ' five milliseconds per transfer; this integer division turns any average
                    ' under a second into 0.
                    DiskSecPerTransfer.RawValue = (transferMs - LastTransferMs) \ (transfers - LastTransfers) \ 1000
                Else
                    DiskSecPerTransfer.RawValue = 0
                End If
            End If
            LastWriteMs = writeMs
            LastTransferMs = transferMs
            LastTransfers = transfers
            LastRefresh = now
            Thread.Sleep(500)
        Loop
    End Sub
End Module
