''' <summary>
''' Shows live CPU, memory and disk usage plus fixed system details on one form. Load reads the
''' processor count, shows the per-core controls for 2, 4 or 8 processors, fills the tree with OS,
''' user, processor and BIOS entries, then starts Timer. Timer samples the performance counters into
''' the class fields. Once total CPU reads above zero, Timer starts Timer2, which moves each
''' progress bar toward those fields and refreshes the labels. The counter reads and the visible
''' controls use the same 2/4/8 tiers, so NumCpu must be set before Timer runs.
''' </summary>
Public Class Dorririo_WinodwsCpuReader
    ''' <summary>
    ''' Holds 1 until Load replaces it with the processor count; every per-core branch checks this
    ''' value.
    ''' </summary>
    Public NumCpu As Integer = 1
    Dim Cpu As Integer
    Dim Cpu1 As Integer
    Dim Cpu2 As Integer
    Dim Cpu3 As Integer
    Dim Cpu4 As Integer
    Dim Cpu5 As Integer
    Dim Cpu6 As Integer
    Dim Cpu7 As Integer
    Dim Cpu8 As Integer
    Dim Mem As Long
    Dim TotalMemAvailable As Long
    Dim TotalMem As Long
    Dim HD As Integer
    Dim HDFreeSpace As Integer
    Dim HDTransferSpeed As Integer
    Dim LocalDrives As String
    Dim regKey As Microsoft.Win32.RegistryKey
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' NextValue returns a Single, which is rounded when stored in the Integer field.
        Cpu = PerCpuTotal.NextValue
        ' The tiers nest: 2 reads cores 1–2, 4 adds 3–4, 8 adds 5–8. Any other count, such as 6 or
        ' 16, reads only the total.
        If NumCpu = 2 Or NumCpu = 4 Or NumCpu = 8 Then
            Cpu1 = PerCpu1Total.NextValue
            Cpu2 = PerCpu2Total.NextValue
        End If
        If NumCpu = 4 Or NumCpu = 8 Then
            Cpu3 = PerCpu3Total.NextValue
            Cpu4 = PerCpu4Total.NextValue
        End If
        If NumCpu = 8 Then
            Cpu5 = PerCpu5Total.NextValue
            Cpu6 = PerCpu6Total.NextValue
            Cpu7 = PerCpu7Total.NextValue
            Cpu8 = PerCpu8Total.NextValue
        End If
        TotalMemAvailable = PerMemoryBytesAvailable.NextValue
        TotalMem = BytesToMegabytes(My.Computer.Info.TotalPhysicalMemory)
        ' The percentage is used memory over total, and it assumes the available counter reports
        ' in the same megabyte unit. Example: TotalMem 8000 and 2000 available give (6000 / 8000)
        ' * 100 = 75.
        Mem = ((TotalMem - TotalMemAvailable) / TotalMem) * 100
        HD = HardDriveTotal.NextValue
        HDFreeSpace = HardDriveFreeSpace.NextValue
        HDTransferSpeed = HardDriveTransferSpeed.NextValue
        ' Timer2 starts on the first tick with total CPU above zero and is not stopped here, so
        ' the bars stay at zero until then.
        If Cpu > 0 And Timer2.Enabled = False Then
            Timer2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Converts to decimal megabytes of 1,000,000 bytes. The Double quotient is rounded back into
    ''' the Long, so 8,589,934,592 bytes gives 8590.
    ''' </summary>
    Private Function BytesToMegabytes(ByVal Amount As Long)
        Amount = (Amount / 1000) / 1000
        Return Amount
    End Function
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each label shows the bar's stepped value rather than the raw sample, so text and bar
        ' move together one unit per tick.
        CpuTotalUsageProgressBar.Value = ChangeValues(CpuTotalUsageProgressBar.Value, Cpu)
        CpuTotal.Text = CpuTotalUsageProgressBar.Value.ToString + " %"
        If NumCpu = 2 Or NumCpu = 4 Or NumCpu = 8 Then
            Cpu1TotalUsageProgressBar.Value = ChangeValues(Cpu1TotalUsageProgressBar.Value, Cpu1)
            Cpu2TotalUsageProgressBar.Value = ChangeValues(Cpu2TotalUsageProgressBar.Value, Cpu2)
            Cpu1Total.Text = Cpu1TotalUsageProgressBar.Value.ToString + " %"
            Cpu2Total.Text = Cpu2TotalUsageProgressBar.Value.ToString + " %"
        End If
        If NumCpu = 4 Or NumCpu = 8 Then
            Cpu3TotalUsageProgressBar.Value = ChangeValues(Cpu3TotalUsageProgressBar.Value, Cpu3)
            Cpu4TotalUsageProgressBar.Value = ChangeValues(Cpu4TotalUsageProgressBar.Value, Cpu4)
            Cpu3Total.Text = Cpu3TotalUsageProgressBar.Value.ToString + " %"
            Cpu4Total.Text = Cpu4TotalUsageProgressBar.Value.ToString + " %"
        End If
        If NumCpu = 8 Then
            Cpu5TotalUsageProgressBar.Value = ChangeValues(Cpu5TotalUsageProgressBar.Value, Cpu5)
            Cpu6TotalUsageProgressBar.Value = ChangeValues(Cpu6TotalUsageProgressBar.Value, Cpu6)
            Cpu7TotalUsageProgressBar.Value = ChangeValues(Cpu7TotalUsageProgressBar.Value, Cpu7)
            Cpu8TotalUsageProgressBar.Value = ChangeValues(Cpu8TotalUsageProgressBar.Value, Cpu8)
            Cpu5Total.Text = Cpu5TotalUsageProgressBar.Value.ToString + " %"
            Cpu6Total.Text = Cpu6TotalUsageProgressBar.Value.ToString + " %"
            Cpu7Total.Text = Cpu7TotalUsageProgressBar.Value.ToString + " %"
            Cpu8Total.Text = Cpu8TotalUsageProgressBar.Value.ToString + " %"
        End If
        MemUsageProgressBar.Value = ChangeValues(MemUsageProgressBar.Value, Mem)
        MemRead.Text = MemUsageProgressBar.Value.ToString + " %"
        ' These two labels show the raw sampled numbers without easing.
        MemAvailable.Text = "Availabe : " & TotalMemAvailable
        MemTotal.Text = "Total : " & TotalMem
        HardDriveUsageProgressBar.Value = ChangeValues(HardDriveUsageProgressBar.Value, HD)
        HardDriveRead.Text = HardDriveUsageProgressBar.Value.ToString + " %"
        ' Free and used space are set directly rather than stepped, and they always sum to 100.
        ' Example: 30 free gives 70 used.
        HDFreeSpaceProgressBar.Value = HDFreeSpace
        HDUsedSpace.Value = 100 - HDFreeSpace
        HDFreeSpacePresentage.Text = HDFreeSpace & " %"
        HDUsedSpacePresentage.Text = 100 - HDFreeSpace & " %"
    End Sub
    ''' <summary>
    ''' Moves a bar one unit per call toward the target. At the 25 ms Timer2 interval, a full swing
    ''' from 0 to 100 takes about 2.5 s. It only rises while the bar is below 100, the default
    ''' ProgressBar maximum, and only falls while it is above 0, the default minimum.
    ''' Example: bar 40, target 43 gives 41; equal values are left unchanged.
    ''' </summary>
    Private Function ChangeValues(ByVal BarValue As Object, ByVal Target As Integer)
        If BarValue < Target And BarValue < 100 Then
            BarValue = BarValue + 1
        ElseIf BarValue > Target And BarValue > 0 Then
            BarValue = BarValue - 1
        End If
        Return BarValue
    End Function
    Private Sub Dorririo_WinodwsCpuReader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ProcessorCount counts logical processors, so a 4-core CPU with two threads per core
        ' gives 8.
        NumCpu = Environment.ProcessorCount
        If NumCpu = 2 Or NumCpu = 4 Or NumCpu = 8 Then
            Cpu1Total.Visible = True
            Cpu1TotalUsageProgressBar.Visible = True
            Cpu1UsageTotalText.Visible = True
            Cpu2Total.Visible = True
            Cpu2TotalUsageProgressBar.Visible = True
            Cpu2UsageTotalText.Visible = True
        End If
        If NumCpu = 4 Or NumCpu = 8 Then
            Cpu3Total.Visible = True
            Cpu3TotalUsageProgressBar.Visible = True
            Cpu3UsageTotalText.Visible = True
            Cpu4Total.Visible = True
            Cpu4TotalUsageProgressBar.Visible = True
            Cpu4UsageTotalText.Visible = True
        End If
        If NumCpu = 8 Then
            Cpu5Total.Visible = True
            Cpu5TotalUsageProgressBar.Visible = True
            Cpu5UsageTotalText.Visible = True
            Cpu6Total.Visible = True
            Cpu6TotalUsageProgressBar.Visible = True
            Cpu6UsageTotalText.Visible = True
            Cpu7Total.Visible = True
            Cpu7TotalUsageProgressBar.Visible = True
            Cpu7UsageTotalText.Visible = True
            Cpu8Total.Visible = True
            Cpu8TotalUsageProgressBar.Visible = True
            Cpu8UsageTotalText.Visible = True
        End If
        ' Builds a single line of drive roots, each followed by four spaces, for example "C:\
        ' D:\    ". The field starts as Nothing, which concatenation treats as empty.
        For i = 0 To Environment.GetLogicalDrives.Length - 1
            Me.LocalDrives = Me.LocalDrives + Environment.GetLogicalDrives()(i)
            Me.LocalDrives = Me.LocalDrives + "    "
        Next
        ' TreeNodeCollection.Add(key, text) adds a top-level node, so the keys group nothing.
        ' Every entry is a sibling in call order, and the empty-text nodes act as blank spacer
        ' lines.
        TV.Nodes.Add("Root", "Operating System Info")
        TV.Nodes.Add("Root", "Os Version : " + My.Computer.Info.OSFullName)
        TV.Nodes.Add("Root", "Os Version # : " + Environment.OSVersion.ToString)
        TV.Nodes.Add("Root", "System Dir : " + Environment.SystemDirectory)
        TV.Nodes.Add("Root", "Machine Name : " + Environment.MachineName)
        TV.Nodes.Add("Root", "Local Drives : " + LocalDrives)
        TV.Nodes.Add("Root", "")
        TV.Nodes.Add("Root3", "User Info")
        ' The entry labelled as the computer name actually displays the user's domain name.
        TV.Nodes.Add("Root3", "Computer Name : " & Environment.UserDomainName)
        TV.Nodes.Add("Root3", "User Name : " + Environment.UserName)
        ' TickCount is milliseconds, read as the unsigned 32-bit count it holds so that it does not
        ' turn negative after 24.9 days (it restarts at 0 after 49.7). Dividing by 3,600,000 gives
        ' hours. Mid keeps the first five characters. Example: 5,000,000 ms gives "1.388".
        TV.Nodes.Add("Root3", "Up Time : " + Mid((Environment.TickCount And &HFFFFFFFFL) / 3600000, 1, 5) + " :Hours")
        TV.Nodes.Add("Root3", "")
        ' The key is opened read-only with False, and only the first processor's entry is read.
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0", False)
        TV.Nodes.Add("Root2", "Processor Info")
        ' The second GetValue argument is only the fallback for a missing value, so an absent name
        ' yields the RegistryValueKind.DWord enum value rather than Nothing.
        TV.Nodes.Add("Root2", "Processor Vendor : " & regKey.GetValue("VendorIdentifier", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "Processor Name : " & regKey.GetValue("ProcessorNameString", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "Processor Type : " & regKey.GetValue("Identifier", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", " # of Processor : " & NumCpu)
        TV.Nodes.Add("Root2", "Processor MHz : " & regKey.GetValue("~MHz", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "")
        ' The key is closed before the field is reused for the BIOS key, so the first handle is
        ' released.
        regKey.Close()
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\BIOS", False)
        TV.Nodes.Add("Root2", "BIOS Info")
        TV.Nodes.Add("Root2", "System Product Name  : " & regKey.GetValue("SystemProductName", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "BIOS Vendor : " & regKey.GetValue("BIOSVendor", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "BIOS Version : " & regKey.GetValue("BIOSVersion", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "BIOS Release Date : " & regKey.GetValue("BIOSReleaseDate", Microsoft.Win32.RegistryValueKind.DWord))
        TV.Nodes.Add("Root2", "")
        regKey.Close()
        ' Sampling starts only after the form is filled and NumCpu is set, and Timer2 follows from
        ' Timer_Tick.
        Timer.Enabled = True
    End Sub
End Class
