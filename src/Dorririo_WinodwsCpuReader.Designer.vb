<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dorririo_WinodwsCpuReader
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.PerCpuTotal = New System.Diagnostics.PerformanceCounter
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PerCpu1Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu2Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu3Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu4Total = New System.Diagnostics.PerformanceCounter
        Me.HardDriveTotal = New System.Diagnostics.PerformanceCounter
        Me.SystemUpTime = New System.Diagnostics.PerformanceCounter
        Me.SysInfo = New System.Windows.Forms.TabPage
        Me.TV = New System.Windows.Forms.TreeView
        Me.ResourceTracking = New System.Windows.Forms.TabPage
        Me.MemTotal = New System.Windows.Forms.Label
        Me.HDUsedSpacePresentage = New System.Windows.Forms.Label
        Me.HDFreeSpacePresentage = New System.Windows.Forms.Label
        Me.HDUsedSpace = New System.Windows.Forms.ProgressBar
        Me.HDUS = New System.Windows.Forms.Label
        Me.HDFreeSpaceProgressBar = New System.Windows.Forms.ProgressBar
        Me.HDFS = New System.Windows.Forms.Label
        Me.Cpu8UsageTotalText = New System.Windows.Forms.Label
        Me.Cpu8Total = New System.Windows.Forms.Label
        Me.Cpu8TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu6TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu7UsageTotalText = New System.Windows.Forms.Label
        Me.Cpu5TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu7Total = New System.Windows.Forms.Label
        Me.Cpu5Total = New System.Windows.Forms.Label
        Me.Cpu7TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu6Total = New System.Windows.Forms.Label
        Me.Cpu6UsageTotalText = New System.Windows.Forms.Label
        Me.Cpu5UsageTotalText = New System.Windows.Forms.Label
        Me.HDusage = New System.Windows.Forms.Label
        Me.HardDriveRead = New System.Windows.Forms.Label
        Me.HardDriveUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.MemAvailable = New System.Windows.Forms.Label
        Me.MemoryUsageTotalText = New System.Windows.Forms.Label
        Me.MemRead = New System.Windows.Forms.Label
        Me.MemUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.CpuUsageTotalText = New System.Windows.Forms.Label
        Me.Cpu4UsageTotalText = New System.Windows.Forms.Label
        Me.CpuTotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu4Total = New System.Windows.Forms.Label
        Me.CpuTotal = New System.Windows.Forms.Label
        Me.Cpu4TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu2TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu3UsageTotalText = New System.Windows.Forms.Label
        Me.Cpu1TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu3Total = New System.Windows.Forms.Label
        Me.Cpu1Total = New System.Windows.Forms.Label
        Me.Cpu3TotalUsageProgressBar = New System.Windows.Forms.ProgressBar
        Me.Cpu2Total = New System.Windows.Forms.Label
        Me.Cpu2UsageTotalText = New System.Windows.Forms.Label
        Me.Cpu1UsageTotalText = New System.Windows.Forms.Label
        Me.Tabs = New System.Windows.Forms.TabControl
        Me.PerMemoryBytesAvailable = New System.Diagnostics.PerformanceCounter()
        Me.HardDriveFreeSpace = New System.Diagnostics.PerformanceCounter()
        Me.HardDriveTransferSpeed = New System.Diagnostics.PerformanceCounter()
        Me.PerCpu5Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu6Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu7Total = New System.Diagnostics.PerformanceCounter
        Me.PerCpu8Total = New System.Diagnostics.PerformanceCounter
        CType(Me.PerCpuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu1Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu2Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu3Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu4Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardDriveTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemUpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SysInfo.SuspendLayout()
        Me.ResourceTracking.SuspendLayout()
        Me.Tabs.SuspendLayout()
        CType(Me.PerMemoryBytesAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardDriveFreeSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardDriveTransferSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu5Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu6Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu7Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerCpu8Total, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer
        '
        Me.Timer.Interval = 500
        '
        'PerCpuTotal
        '
        Me.PerCpuTotal.CategoryName = "Processor"
        Me.PerCpuTotal.CounterName = "% Processor Time"
        Me.PerCpuTotal.InstanceName = "_Total"
        '
        'Timer2
        '
        Me.Timer2.Interval = 25
        '
        'PerCpu1Total
        '
        Me.PerCpu1Total.CategoryName = "Processor"
        Me.PerCpu1Total.CounterName = "% Processor Time"
        Me.PerCpu1Total.InstanceName = "0"
        '
        'PerCpu2Total
        '
        Me.PerCpu2Total.CategoryName = "Processor"
        Me.PerCpu2Total.CounterName = "% Processor Time"
        Me.PerCpu2Total.InstanceName = "1"
        '
        'PerCpu3Total
        '
        Me.PerCpu3Total.CategoryName = "Processor"
        Me.PerCpu3Total.CounterName = "% Processor Time"
        Me.PerCpu3Total.InstanceName = "2"
        '
        'PerCpu4Total
        '
        Me.PerCpu4Total.CategoryName = "Processor"
        Me.PerCpu4Total.CounterName = "% Processor Time"
        Me.PerCpu4Total.InstanceName = "3"
        '
        'HardDriveTotal
        '
        Me.HardDriveTotal.CategoryName = "LogicalDisk"
        Me.HardDriveTotal.CounterName = "% Disk Write Time"
        Me.HardDriveTotal.InstanceName = "_Total"
        '
        'SystemUpTime
        '
        Me.SystemUpTime.CategoryName = "System"
        Me.SystemUpTime.CounterName = "System Up Time"
        '
        'SysInfo
        '
        Me.SysInfo.Controls.Add(Me.TV)
        Me.SysInfo.Location = New System.Drawing.Point(4, 22)
        Me.SysInfo.Name = "SysInfo"
        Me.SysInfo.Size = New System.Drawing.Size(365, 212)
        Me.SysInfo.TabIndex = 3
        Me.SysInfo.Text = "System Info"
        Me.SysInfo.UseVisualStyleBackColor = True
        '
        'TV
        '
        Me.TV.Location = New System.Drawing.Point(0, 0)
        Me.TV.Name = "TV"
        Me.TV.Size = New System.Drawing.Size(362, 212)
        Me.TV.TabIndex = 19
        '
        'ResourceTracking
        '
        Me.ResourceTracking.Controls.Add(Me.MemTotal)
        Me.ResourceTracking.Controls.Add(Me.HDUsedSpacePresentage)
        Me.ResourceTracking.Controls.Add(Me.HDFreeSpacePresentage)
        Me.ResourceTracking.Controls.Add(Me.HDUsedSpace)
        Me.ResourceTracking.Controls.Add(Me.HDUS)
        Me.ResourceTracking.Controls.Add(Me.HDFreeSpaceProgressBar)
        Me.ResourceTracking.Controls.Add(Me.HDFS)
        Me.ResourceTracking.Controls.Add(Me.Cpu8UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu8Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu8TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu6TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu7UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu5TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu7Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu5Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu7TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu6Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu6UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu5UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.HDusage)
        Me.ResourceTracking.Controls.Add(Me.HardDriveRead)
        Me.ResourceTracking.Controls.Add(Me.HardDriveUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.MemAvailable)
        Me.ResourceTracking.Controls.Add(Me.MemoryUsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.MemRead)
        Me.ResourceTracking.Controls.Add(Me.MemUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.CpuUsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu4UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.CpuTotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu4Total)
        Me.ResourceTracking.Controls.Add(Me.CpuTotal)
        Me.ResourceTracking.Controls.Add(Me.Cpu4TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu2TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu3UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu1TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu3Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu1Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu3TotalUsageProgressBar)
        Me.ResourceTracking.Controls.Add(Me.Cpu2Total)
        Me.ResourceTracking.Controls.Add(Me.Cpu2UsageTotalText)
        Me.ResourceTracking.Controls.Add(Me.Cpu1UsageTotalText)
        Me.ResourceTracking.Location = New System.Drawing.Point(4, 22)
        Me.ResourceTracking.Name = "ResourceTracking"
        Me.ResourceTracking.Padding = New System.Windows.Forms.Padding(3)
        Me.ResourceTracking.Size = New System.Drawing.Size(365, 212)
        Me.ResourceTracking.TabIndex = 0
        Me.ResourceTracking.Text = "Resource Tracking"
        Me.ResourceTracking.UseVisualStyleBackColor = True
        '
        'MemTotal
        '
        Me.MemTotal.AutoSize = True
        Me.MemTotal.Location = New System.Drawing.Point(181, 36)
        Me.MemTotal.Name = "MemTotal"
        Me.MemTotal.Size = New System.Drawing.Size(37, 13)
        Me.MemTotal.TabIndex = 45
        Me.MemTotal.Text = "Total :"
        '
        'HDUsedSpacePresentage
        '
        Me.HDUsedSpacePresentage.AutoSize = True
        Me.HDUsedSpacePresentage.Location = New System.Drawing.Point(320, 108)
        Me.HDUsedSpacePresentage.Name = "HDUsedSpacePresentage"
        Me.HDUsedSpacePresentage.Size = New System.Drawing.Size(36, 13)
        Me.HDUsedSpacePresentage.TabIndex = 44
        Me.HDUsedSpacePresentage.Text = "100 %"
        '
        'HDFreeSpacePresentage
        '
        Me.HDFreeSpacePresentage.AutoSize = True
        Me.HDFreeSpacePresentage.Location = New System.Drawing.Point(320, 92)
        Me.HDFreeSpacePresentage.Name = "HDFreeSpacePresentage"
        Me.HDFreeSpacePresentage.Size = New System.Drawing.Size(36, 13)
        Me.HDFreeSpacePresentage.TabIndex = 19
        Me.HDFreeSpacePresentage.Text = "100 %"
        '
        'HDUsedSpace
        '
        Me.HDUsedSpace.Location = New System.Drawing.Point(212, 111)
        Me.HDUsedSpace.Name = "HDUsedSpace"
        Me.HDUsedSpace.Size = New System.Drawing.Size(104, 10)
        Me.HDUsedSpace.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.HDUsedSpace.TabIndex = 43
        '
        'HDUS
        '
        Me.HDUS.AutoSize = True
        Me.HDUS.Location = New System.Drawing.Point(178, 108)
        Me.HDUS.Name = "HDUS"
        Me.HDUS.Size = New System.Drawing.Size(32, 13)
        Me.HDUS.TabIndex = 42
        Me.HDUS.Text = "Used"
        '
        'HDFreeSpaceProgressBar
        '
        Me.HDFreeSpaceProgressBar.Location = New System.Drawing.Point(212, 95)
        Me.HDFreeSpaceProgressBar.Name = "HDFreeSpaceProgressBar"
        Me.HDFreeSpaceProgressBar.Size = New System.Drawing.Size(104, 10)
        Me.HDFreeSpaceProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.HDFreeSpaceProgressBar.TabIndex = 41
        '
        'HDFS
        '
        Me.HDFS.AutoSize = True
        Me.HDFS.Location = New System.Drawing.Point(178, 92)
        Me.HDFS.Name = "HDFS"
        Me.HDFS.Size = New System.Drawing.Size(28, 13)
        Me.HDFS.TabIndex = 39
        Me.HDFS.Text = "Free"
        '
        'Cpu8UsageTotalText
        '
        Me.Cpu8UsageTotalText.AutoSize = True
        Me.Cpu8UsageTotalText.Location = New System.Drawing.Point(3, 124)
        Me.Cpu8UsageTotalText.Name = "Cpu8UsageTotalText"
        Me.Cpu8UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu8UsageTotalText.TabIndex = 36
        Me.Cpu8UsageTotalText.Text = "Cpu 8 :"
        Me.Cpu8UsageTotalText.Visible = False
        '
        'Cpu8Total
        '
        Me.Cpu8Total.AutoSize = True
        Me.Cpu8Total.Location = New System.Drawing.Point(137, 124)
        Me.Cpu8Total.Name = "Cpu8Total"
        Me.Cpu8Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu8Total.TabIndex = 35
        Me.Cpu8Total.Text = "100 %"
        Me.Cpu8Total.Visible = False
        '
        'Cpu8TotalUsageProgressBar
        '
        Me.Cpu8TotalUsageProgressBar.Location = New System.Drawing.Point(44, 127)
        Me.Cpu8TotalUsageProgressBar.Name = "Cpu8TotalUsageProgressBar"
        Me.Cpu8TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu8TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu8TotalUsageProgressBar.TabIndex = 34
        Me.Cpu8TotalUsageProgressBar.Visible = False
        '
        'Cpu6TotalUsageProgressBar
        '
        Me.Cpu6TotalUsageProgressBar.Location = New System.Drawing.Point(44, 101)
        Me.Cpu6TotalUsageProgressBar.Name = "Cpu6TotalUsageProgressBar"
        Me.Cpu6TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu6TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu6TotalUsageProgressBar.TabIndex = 25
        Me.Cpu6TotalUsageProgressBar.Visible = False
        '
        'Cpu7UsageTotalText
        '
        Me.Cpu7UsageTotalText.AutoSize = True
        Me.Cpu7UsageTotalText.Location = New System.Drawing.Point(3, 111)
        Me.Cpu7UsageTotalText.Name = "Cpu7UsageTotalText"
        Me.Cpu7UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu7UsageTotalText.TabIndex = 33
        Me.Cpu7UsageTotalText.Text = "Cpu 7 :"
        Me.Cpu7UsageTotalText.Visible = False
        '
        'Cpu5TotalUsageProgressBar
        '
        Me.Cpu5TotalUsageProgressBar.Location = New System.Drawing.Point(44, 88)
        Me.Cpu5TotalUsageProgressBar.Name = "Cpu5TotalUsageProgressBar"
        Me.Cpu5TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu5TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu5TotalUsageProgressBar.TabIndex = 26
        Me.Cpu5TotalUsageProgressBar.Visible = False
        '
        'Cpu7Total
        '
        Me.Cpu7Total.AutoSize = True
        Me.Cpu7Total.Location = New System.Drawing.Point(137, 111)
        Me.Cpu7Total.Name = "Cpu7Total"
        Me.Cpu7Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu7Total.TabIndex = 32
        Me.Cpu7Total.Text = "100 %"
        Me.Cpu7Total.Visible = False
        '
        'Cpu5Total
        '
        Me.Cpu5Total.AutoSize = True
        Me.Cpu5Total.Location = New System.Drawing.Point(137, 85)
        Me.Cpu5Total.Name = "Cpu5Total"
        Me.Cpu5Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu5Total.TabIndex = 27
        Me.Cpu5Total.Text = "100 %"
        Me.Cpu5Total.Visible = False
        '
        'Cpu7TotalUsageProgressBar
        '
        Me.Cpu7TotalUsageProgressBar.Location = New System.Drawing.Point(44, 114)
        Me.Cpu7TotalUsageProgressBar.Name = "Cpu7TotalUsageProgressBar"
        Me.Cpu7TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu7TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu7TotalUsageProgressBar.TabIndex = 31
        Me.Cpu7TotalUsageProgressBar.Visible = False
        '
        'Cpu6Total
        '
        Me.Cpu6Total.AutoSize = True
        Me.Cpu6Total.Location = New System.Drawing.Point(137, 98)
        Me.Cpu6Total.Name = "Cpu6Total"
        Me.Cpu6Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu6Total.TabIndex = 28
        Me.Cpu6Total.Text = "100 %"
        Me.Cpu6Total.Visible = False
        '
        'Cpu6UsageTotalText
        '
        Me.Cpu6UsageTotalText.AutoSize = True
        Me.Cpu6UsageTotalText.Location = New System.Drawing.Point(3, 98)
        Me.Cpu6UsageTotalText.Name = "Cpu6UsageTotalText"
        Me.Cpu6UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu6UsageTotalText.TabIndex = 30
        Me.Cpu6UsageTotalText.Text = "Cpu 6 :"
        Me.Cpu6UsageTotalText.Visible = False
        '
        'Cpu5UsageTotalText
        '
        Me.Cpu5UsageTotalText.AutoSize = True
        Me.Cpu5UsageTotalText.Location = New System.Drawing.Point(3, 85)
        Me.Cpu5UsageTotalText.Name = "Cpu5UsageTotalText"
        Me.Cpu5UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu5UsageTotalText.TabIndex = 29
        Me.Cpu5UsageTotalText.Text = "Cpu 5 :"
        Me.Cpu5UsageTotalText.Visible = False
        '
        'HDusage
        '
        Me.HDusage.AutoSize = True
        Me.HDusage.Location = New System.Drawing.Point(179, 59)
        Me.HDusage.Name = "HDusage"
        Me.HDusage.Size = New System.Drawing.Size(95, 13)
        Me.HDusage.TabIndex = 23
        Me.HDusage.Text = "HardDrive Usage :"
        '
        'HardDriveRead
        '
        Me.HardDriveRead.AutoSize = True
        Me.HardDriveRead.Location = New System.Drawing.Point(323, 62)
        Me.HardDriveRead.Name = "HardDriveRead"
        Me.HardDriveRead.Size = New System.Drawing.Size(36, 13)
        Me.HardDriveRead.TabIndex = 24
        Me.HardDriveRead.Text = "100 %"
        '
        'HardDriveUsageProgressBar
        '
        Me.HardDriveUsageProgressBar.Location = New System.Drawing.Point(182, 75)
        Me.HardDriveUsageProgressBar.Name = "HardDriveUsageProgressBar"
        Me.HardDriveUsageProgressBar.Size = New System.Drawing.Size(174, 14)
        Me.HardDriveUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.HardDriveUsageProgressBar.TabIndex = 22
        '
        'MemAvailable
        '
        Me.MemAvailable.AutoSize = True
        Me.MemAvailable.Location = New System.Drawing.Point(258, 36)
        Me.MemAvailable.Name = "MemAvailable"
        Me.MemAvailable.Size = New System.Drawing.Size(56, 13)
        Me.MemAvailable.TabIndex = 21
        Me.MemAvailable.Text = "Available :"
        '
        'MemoryUsageTotalText
        '
        Me.MemoryUsageTotalText.AutoSize = True
        Me.MemoryUsageTotalText.Location = New System.Drawing.Point(181, 3)
        Me.MemoryUsageTotalText.Name = "MemoryUsageTotalText"
        Me.MemoryUsageTotalText.Size = New System.Drawing.Size(70, 13)
        Me.MemoryUsageTotalText.TabIndex = 19
        Me.MemoryUsageTotalText.Text = "Mem Usage :"
        '
        'MemRead
        '
        Me.MemRead.AutoSize = True
        Me.MemRead.Location = New System.Drawing.Point(320, 3)
        Me.MemRead.Name = "MemRead"
        Me.MemRead.Size = New System.Drawing.Size(36, 13)
        Me.MemRead.TabIndex = 20
        Me.MemRead.Text = "100 %"
        '
        'MemUsageProgressBar
        '
        Me.MemUsageProgressBar.Location = New System.Drawing.Point(181, 19)
        Me.MemUsageProgressBar.Name = "MemUsageProgressBar"
        Me.MemUsageProgressBar.Size = New System.Drawing.Size(178, 14)
        Me.MemUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.MemUsageProgressBar.TabIndex = 18
        '
        'CpuUsageTotalText
        '
        Me.CpuUsageTotalText.AutoSize = True
        Me.CpuUsageTotalText.Location = New System.Drawing.Point(3, 3)
        Me.CpuUsageTotalText.Name = "CpuUsageTotalText"
        Me.CpuUsageTotalText.Size = New System.Drawing.Size(66, 13)
        Me.CpuUsageTotalText.TabIndex = 1
        Me.CpuUsageTotalText.Text = "Cpu Usage :"
        '
        'Cpu4UsageTotalText
        '
        Me.Cpu4UsageTotalText.AutoSize = True
        Me.Cpu4UsageTotalText.Location = New System.Drawing.Point(3, 72)
        Me.Cpu4UsageTotalText.Name = "Cpu4UsageTotalText"
        Me.Cpu4UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu4UsageTotalText.TabIndex = 17
        Me.Cpu4UsageTotalText.Text = "Cpu 4 :"
        Me.Cpu4UsageTotalText.Visible = False
        '
        'CpuTotalUsageProgressBar
        '
        Me.CpuTotalUsageProgressBar.Location = New System.Drawing.Point(6, 19)
        Me.CpuTotalUsageProgressBar.Name = "CpuTotalUsageProgressBar"
        Me.CpuTotalUsageProgressBar.Size = New System.Drawing.Size(167, 14)
        Me.CpuTotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.CpuTotalUsageProgressBar.TabIndex = 0
        '
        'Cpu4Total
        '
        Me.Cpu4Total.AutoSize = True
        Me.Cpu4Total.Location = New System.Drawing.Point(137, 72)
        Me.Cpu4Total.Name = "Cpu4Total"
        Me.Cpu4Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu4Total.TabIndex = 16
        Me.Cpu4Total.Text = "100 %"
        Me.Cpu4Total.Visible = False
        '
        'CpuTotal
        '
        Me.CpuTotal.AutoSize = True
        Me.CpuTotal.Location = New System.Drawing.Point(137, 3)
        Me.CpuTotal.Name = "CpuTotal"
        Me.CpuTotal.Size = New System.Drawing.Size(36, 13)
        Me.CpuTotal.TabIndex = 2
        Me.CpuTotal.Text = "100 %"
        '
        'Cpu4TotalUsageProgressBar
        '
        Me.Cpu4TotalUsageProgressBar.Location = New System.Drawing.Point(44, 75)
        Me.Cpu4TotalUsageProgressBar.Name = "Cpu4TotalUsageProgressBar"
        Me.Cpu4TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu4TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu4TotalUsageProgressBar.TabIndex = 15
        Me.Cpu4TotalUsageProgressBar.Visible = False
        '
        'Cpu2TotalUsageProgressBar
        '
        Me.Cpu2TotalUsageProgressBar.Location = New System.Drawing.Point(44, 49)
        Me.Cpu2TotalUsageProgressBar.Name = "Cpu2TotalUsageProgressBar"
        Me.Cpu2TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu2TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu2TotalUsageProgressBar.TabIndex = 6
        Me.Cpu2TotalUsageProgressBar.Visible = False
        '
        'Cpu3UsageTotalText
        '
        Me.Cpu3UsageTotalText.AutoSize = True
        Me.Cpu3UsageTotalText.Location = New System.Drawing.Point(3, 59)
        Me.Cpu3UsageTotalText.Name = "Cpu3UsageTotalText"
        Me.Cpu3UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu3UsageTotalText.TabIndex = 14
        Me.Cpu3UsageTotalText.Text = "Cpu 3 :"
        Me.Cpu3UsageTotalText.Visible = False
        '
        'Cpu1TotalUsageProgressBar
        '
        Me.Cpu1TotalUsageProgressBar.Location = New System.Drawing.Point(44, 36)
        Me.Cpu1TotalUsageProgressBar.Name = "Cpu1TotalUsageProgressBar"
        Me.Cpu1TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu1TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu1TotalUsageProgressBar.TabIndex = 7
        Me.Cpu1TotalUsageProgressBar.Visible = False
        '
        'Cpu3Total
        '
        Me.Cpu3Total.AutoSize = True
        Me.Cpu3Total.Location = New System.Drawing.Point(137, 59)
        Me.Cpu3Total.Name = "Cpu3Total"
        Me.Cpu3Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu3Total.TabIndex = 13
        Me.Cpu3Total.Text = "100 %"
        Me.Cpu3Total.Visible = False
        '
        'Cpu1Total
        '
        Me.Cpu1Total.AutoSize = True
        Me.Cpu1Total.Location = New System.Drawing.Point(137, 33)
        Me.Cpu1Total.Name = "Cpu1Total"
        Me.Cpu1Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu1Total.TabIndex = 8
        Me.Cpu1Total.Text = "100 %"
        Me.Cpu1Total.Visible = False
        '
        'Cpu3TotalUsageProgressBar
        '
        Me.Cpu3TotalUsageProgressBar.Location = New System.Drawing.Point(44, 62)
        Me.Cpu3TotalUsageProgressBar.Name = "Cpu3TotalUsageProgressBar"
        Me.Cpu3TotalUsageProgressBar.Size = New System.Drawing.Size(87, 10)
        Me.Cpu3TotalUsageProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Cpu3TotalUsageProgressBar.TabIndex = 12
        Me.Cpu3TotalUsageProgressBar.Visible = False
        '
        'Cpu2Total
        '
        Me.Cpu2Total.AutoSize = True
        Me.Cpu2Total.Location = New System.Drawing.Point(137, 46)
        Me.Cpu2Total.Name = "Cpu2Total"
        Me.Cpu2Total.Size = New System.Drawing.Size(36, 13)
        Me.Cpu2Total.TabIndex = 9
        Me.Cpu2Total.Text = "100 %"
        Me.Cpu2Total.Visible = False
        '
        'Cpu2UsageTotalText
        '
        Me.Cpu2UsageTotalText.AutoSize = True
        Me.Cpu2UsageTotalText.Location = New System.Drawing.Point(3, 46)
        Me.Cpu2UsageTotalText.Name = "Cpu2UsageTotalText"
        Me.Cpu2UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu2UsageTotalText.TabIndex = 11
        Me.Cpu2UsageTotalText.Text = "Cpu 2 :"
        Me.Cpu2UsageTotalText.Visible = False
        '
        'Cpu1UsageTotalText
        '
        Me.Cpu1UsageTotalText.AutoSize = True
        Me.Cpu1UsageTotalText.Location = New System.Drawing.Point(3, 33)
        Me.Cpu1UsageTotalText.Name = "Cpu1UsageTotalText"
        Me.Cpu1UsageTotalText.Size = New System.Drawing.Size(41, 13)
        Me.Cpu1UsageTotalText.TabIndex = 10
        Me.Cpu1UsageTotalText.Text = "Cpu 1 :"
        Me.Cpu1UsageTotalText.Visible = False
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.ResourceTracking)
        Me.Tabs.Controls.Add(Me.SysInfo)
        Me.Tabs.Location = New System.Drawing.Point(0, 0)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(373, 238)
        Me.Tabs.TabIndex = 18
        '
        'PerMemoryBytesAvailable
        '
        Me.PerMemoryBytesAvailable.CategoryName = "Memory"
        Me.PerMemoryBytesAvailable.CounterName = "Available MBytes"
        '
        'HardDriveFreeSpace
        '
        Me.HardDriveFreeSpace.CategoryName = "LogicalDisk"
        Me.HardDriveFreeSpace.CounterName = "% Free Space"
        Me.HardDriveFreeSpace.InstanceName = "_Total"
        '
        'HardDriveTransferSpeed
        '
        Me.HardDriveTransferSpeed.CategoryName = "LogicalDisk"
        Me.HardDriveTransferSpeed.CounterName = "Avg. Disk sec/Transfer"
        Me.HardDriveTransferSpeed.InstanceName = "_Total"
        '
        'PerCpu5Total
        '
        Me.PerCpu5Total.CategoryName = "Processor"
        Me.PerCpu5Total.CounterName = "% Processor Time"
        Me.PerCpu5Total.InstanceName = "4"
        '
        'PerCpu6Total
        '
        Me.PerCpu6Total.CategoryName = "Processor"
        Me.PerCpu6Total.CounterName = "% Processor Time"
        Me.PerCpu6Total.InstanceName = "5"
        '
        'PerCpu7Total
        '
        Me.PerCpu7Total.CategoryName = "Processor"
        Me.PerCpu7Total.CounterName = "% Processor Time"
        Me.PerCpu7Total.InstanceName = "6"
        '
        'PerCpu8Total
        '
        Me.PerCpu8Total.CategoryName = "Processor"
        Me.PerCpu8Total.CounterName = "% Processor Time"
        Me.PerCpu8Total.InstanceName = "7"
        '
        'Dorririo_WinodwsCpuReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 239)
        Me.Controls.Add(Me.Tabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dorririo_WinodwsCpuReader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dorririo_WinodwsCpuReader"
        CType(Me.PerCpuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu1Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu2Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu3Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu4Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardDriveTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemUpTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SysInfo.ResumeLayout(False)
        Me.ResourceTracking.ResumeLayout(False)
        Me.ResourceTracking.PerformLayout()
        Me.Tabs.ResumeLayout(False)
        CType(Me.PerMemoryBytesAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardDriveFreeSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardDriveTransferSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu5Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu6Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu7Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerCpu8Total, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents PerCpuTotal As System.Diagnostics.PerformanceCounter
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PerCpu1Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu2Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu3Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu4Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents HardDriveTotal As System.Diagnostics.PerformanceCounter
    Friend WithEvents SystemUpTime As System.Diagnostics.PerformanceCounter
    Friend WithEvents SysInfo As System.Windows.Forms.TabPage
    Friend WithEvents ResourceTracking As System.Windows.Forms.TabPage
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents PerMemoryBytesAvailable As System.Diagnostics.PerformanceCounter
    Friend WithEvents TV As System.Windows.Forms.TreeView
    Friend WithEvents CpuUsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu4UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents CpuTotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu4Total As System.Windows.Forms.Label
    Friend WithEvents CpuTotal As System.Windows.Forms.Label
    Friend WithEvents Cpu4TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu2TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu3UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu1TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu3Total As System.Windows.Forms.Label
    Friend WithEvents Cpu1Total As System.Windows.Forms.Label
    Friend WithEvents Cpu3TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu2Total As System.Windows.Forms.Label
    Friend WithEvents Cpu2UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu1UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents HDusage As System.Windows.Forms.Label
    Friend WithEvents HardDriveRead As System.Windows.Forms.Label
    Friend WithEvents HardDriveUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents MemAvailable As System.Windows.Forms.Label
    Friend WithEvents MemoryUsageTotalText As System.Windows.Forms.Label
    Friend WithEvents MemRead As System.Windows.Forms.Label
    Friend WithEvents MemUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu8UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu8Total As System.Windows.Forms.Label
    Friend WithEvents Cpu8TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu6TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu7UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu5TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu7Total As System.Windows.Forms.Label
    Friend WithEvents Cpu5Total As System.Windows.Forms.Label
    Friend WithEvents Cpu7TotalUsageProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Cpu6Total As System.Windows.Forms.Label
    Friend WithEvents Cpu6UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents Cpu5UsageTotalText As System.Windows.Forms.Label
    Friend WithEvents HDFS As System.Windows.Forms.Label
    Friend WithEvents HardDriveFreeSpace As System.Diagnostics.PerformanceCounter
    Friend WithEvents HardDriveTransferSpeed As System.Diagnostics.PerformanceCounter
    Friend WithEvents HDFreeSpaceProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents HDUsedSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents HDUS As System.Windows.Forms.Label
    Friend WithEvents PerCpu5Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu6Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu7Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents PerCpu8Total As System.Diagnostics.PerformanceCounter
    Friend WithEvents HDUsedSpacePresentage As System.Windows.Forms.Label
    Friend WithEvents HDFreeSpacePresentage As System.Windows.Forms.Label
    Friend WithEvents MemTotal As System.Windows.Forms.Label

End Class
