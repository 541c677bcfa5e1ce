''' <summary>
''' Each test opens the form through the test host, lets it update, and checks its CPU, memory and
''' disk bars and labels. The values come from counters set just before the form is shown. Each wait
''' ends when the test's condition holds or after ten seconds. The counters are shared by the whole
''' process, so the tests run one at a time, and the last test puts write time back to 0 when it
''' ends.
''' </summary>
Public Class ResourceTrackingTests
    <Fact>
    Public Sub CpuBarsAndLabelsFollowTheProcessorCount()
        ' The wait ends as soon as the total bar rises above zero, which needs the busy thread
        ' that ShowForm runs.
        Using form = ShowForm(Function(f) f.CpuTotalUsageProgressBar.Value > 0)
            Assert.True(form.CpuTotalUsageProgressBar.Value > 0, "the total CPU bar never rose")
            Assert.Equal(form.CpuTotalUsageProgressBar.Value & " %", form.CpuTotal.Text)
            Dim bars = {form.Cpu1TotalUsageProgressBar, form.Cpu2TotalUsageProgressBar, form.Cpu3TotalUsageProgressBar, form.Cpu4TotalUsageProgressBar,
                        form.Cpu5TotalUsageProgressBar, form.Cpu6TotalUsageProgressBar, form.Cpu7TotalUsageProgressBar, form.Cpu8TotalUsageProgressBar}
            Dim labels = {form.Cpu1Total, form.Cpu2Total, form.Cpu3Total, form.Cpu4Total, form.Cpu5Total, form.Cpu6Total, form.Cpu7Total, form.Cpu8Total}
            Dim names = {form.Cpu1UsageTotalText, form.Cpu2UsageTotalText, form.Cpu3UsageTotalText, form.Cpu4UsageTotalText,
                         form.Cpu5UsageTotalText, form.Cpu6UsageTotalText, form.Cpu7UsageTotalText, form.Cpu8UsageTotalText}
            Dim count = Environment.ProcessorCount
            ' Per-core rows appear only for 2, 4 or 8 processors. With 4, the first four rows are
            ' shown and the rest are hidden. With 6, shown is 0 and all eight rows stay hidden.
            Dim shown = If(count = 2 Or count = 4 Or count = 8, count, 0)
            For i = 0 To 7
                Assert.Equal(i < shown, bars(i).Visible)
                Assert.Equal(i < shown, labels(i).Visible)
                Assert.Equal(i < shown, names(i).Visible)
                If i < shown Then Assert.Equal(bars(i).Value & " %", labels(i).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MemoryShowsAvailableTotalAndPercentInUse()
        ' The total is in decimal megabytes. For example, 8,000,000,000 bytes gives 8000,
        ' available 2000, and inUse Round(6000 / 8000 * 100) = 75.
        Dim total = CLng(Math.Round(New Devices.ComputerInfo().TotalPhysicalMemory / 1000000.0))
        Dim available = total \ 4
        SetCounter("Memory", "Available MBytes", available)
        Dim inUse = CInt(Math.Round((total - available) / total * 100))
        ' The test waits for the exact value because the bar moves toward its target one step per
        ' tick rather than jumping to it.
        Using form = ShowForm(Function(f) f.MemUsageProgressBar.Value = inUse)
            Assert.Equal(inUse, form.MemUsageProgressBar.Value)
            Assert.Equal(inUse & " %", form.MemRead.Text)
            Assert.Equal("Availabe : " & available, form.MemAvailable.Text)
            Assert.Equal("Total : " & total, form.MemTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HardDriveShowsActivityAndFreeAndUsedSpace()
        SetCounter("LogicalDisk", "% Free Space", 37)
        SetCounter("LogicalDisk", "% Disk Write Time", 20)
        ' The used-space values checked below are 100 minus the 37 % free, which is 63.
        Using form = ShowForm(Function(f) f.HardDriveUsageProgressBar.Value = 20)
            Assert.Equal(20, form.HardDriveUsageProgressBar.Value)
            Assert.Equal("20 %", form.HardDriveRead.Text)
            Assert.Equal(37, form.HDFreeSpaceProgressBar.Value)
            Assert.Equal("37 %", form.HDFreeSpacePresentage.Text)
            Assert.Equal(63, form.HDUsedSpace.Value)
            Assert.Equal("63 %", form.HDUsedSpacePresentage.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BarsEaseOneUnitATickAndStopAtTheirBounds()
        ' 150 is above the bar's range. The expected run of 1 to 100 and then ten more 100s shows
        ' the bar climbing one unit per Timer2 tick and then holding at its maximum.
        SetCounter("LogicalDisk", "% Disk Write Time", 150)
        Dim seen As New List(Of Integer)
        Try
            Using form As New Dorririo_WinodwsCpuReader
                ' The expected list starts at 1, not the starting 0, so each value is read after
                ' the tick has moved the bar.
                AddHandler form.Timer2.Tick, Sub() seen.Add(form.HardDriveUsageProgressBar.Value)
                form.Show()
                Pump(form, Function(f) seen.Count >= 110)
                Assert.Equal(Enumerable.Range(1, 100).Concat(Enumerable.Repeat(100, 10)), seen.Take(110))
                ' Below zero, as Mono's idle per-core counters read at times.
                SetCounter("LogicalDisk", "% Disk Write Time", -5)
                seen.Clear()
                ' The wait lasts until a 0 has been seen and ten ticks have been recorded from it
                ' on.
                Pump(form, Function(f) seen.Contains(0) AndAlso seen.Count - seen.IndexOf(0) >= 10)
                Assert.Equal(Enumerable.Repeat(0, 10), seen.Skip(seen.IndexOf(0)).Take(10))
                ' Ticks before the new value takes hold still read 100. After them the bar falls
                ' through 99, 98 and so on down to 0, one unit per tick.
                Assert.Equal(Enumerable.Range(0, 100).Reverse(), seen.SkipWhile(Function(v) v = 100).Take(100))
            End Using
        Finally
            ' The reset runs even when an assertion fails, so no later test starts from 150 or -5.
            SetCounter("LogicalDisk", "% Disk Write Time", 0)
        End Try
    End Sub
End Class
