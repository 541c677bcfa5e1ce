' Plays the program's Windows host inside the test process, as the tests need it: the two registry
' keys that Load reads, in a registry folder of the tests' own, and the stand-in's Memory and
' LogicalDisk counters, whose values each test sets. Mono keeps both per process.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Host
    Public ReadOnly RegistryFolder As String = Path.Combine(Path.GetTempPath(), "VelmeTia.Tests-" & Process.GetCurrentProcess().Id)
    Private Prepared As Boolean

    ''' <summary>
    ''' Creates the host's registry keys and, through the stand-in, its counters once. The BIOS
    ''' key has no BIOSReleaseDate, so Load shows GetValue's default for it.
    ''' </summary>
    Public Sub PrepareHost()
        If Not Prepared Then
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", RegistryFolder)
            Dim key = Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0")
            key.SetValue("VendorIdentifier", "TestVendor")
            key.SetValue("ProcessorNameString", "Test Processor 9000")
            key.SetValue("Identifier", "Family 1 Model 2 Stepping 3")
            key.SetValue("~MHz", 1234, RegistryValueKind.DWord)
            key.Close()
            key = Registry.LocalMachine.CreateSubKey("HARDWARE\DESCRIPTION\System\BIOS")
            key.SetValue("SystemProductName", "Test Product")
            key.SetValue("BIOSVendor", "Test BIOS Vendor")
            key.SetValue("BIOSVersion", "T.1")
            key.Close()
            CreateCounters()
            Prepared = True
        End If
    End Sub

    Public Sub SetCounter(ByVal category As String, ByVal counter As String, ByVal value As Long)
        PrepareHost()
        Dim instance = If(category = "LogicalDisk", "_Total", "")
        Dim target As New PerformanceCounter(category, counter, instance, False)
        target.RawValue = value
    End Sub

    ''' <summary>
    ''' Shows the form as the program does and pumps its events until done holds or ten seconds
    ''' pass, with a busy thread keeping total CPU above zero so that Timer2 starts.
    ''' </summary>
    Public Function ShowForm(ByVal done As Func(Of Dorririo_WinodwsCpuReader, Boolean)) As Dorririo_WinodwsCpuReader
        PrepareHost()
        Dim form As New Dorririo_WinodwsCpuReader
        form.Show()
        Pump(form, done)
        Return form
    End Function

    Public Sub Pump(ByVal form As Dorririo_WinodwsCpuReader, ByVal done As Func(Of Dorririo_WinodwsCpuReader, Boolean))
        Dim stopSpinning As New ManualResetEventSlim
        Dim spinner As New Thread(Sub()
                                      Do Until stopSpinning.IsSet
                                      Loop
                                  End Sub)
        spinner.IsBackground = True
        spinner.Start()
        Dim deadline = DateTime.UtcNow.AddSeconds(10)
        Do Until done(form) Or DateTime.UtcNow > deadline
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        stopSpinning.Set()
    End Sub
End Module
