''' <summary>
''' One test starts the built program as its own mono process and checks that its window stays open.
''' The other test reads the System Info tree, which is filled from the registry keys that
''' PrepareHost writes.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ExeStartsAndKeepsItsWindowOpen()
        PrepareHost()
        ' The path is quoted so that a folder name with spaces stays one argument.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Dorririo_WinodwsCpuReader).Assembly.Location & """")
        start.UseShellExecute = False
        start.EnvironmentVariables("MONO_REGISTRY_PATH") = RegistryFolder
        Using program = Process.Start(start)
            ' The program gets six seconds to open its window before the X window tree is read.
            Thread.Sleep(6000)
            Dim windows = New ProcessStartInfo("xwininfo", "-root -tree")
            windows.UseShellExecute = False
            windows.RedirectStandardOutput = True
            Dim tree = Process.Start(windows).StandardOutput.ReadToEnd()
            Dim running = Not program.HasExited
            ' The process is killed before the asserts, so a failing assert does not leave it
            ' running.
            If running Then program.Kill()
            Assert.True(running, "the program exited")
            Assert.Contains("""Dorririo_WinodwsCpuReader""", tree)
        End Using
    End Sub

    <Fact>
    Public Sub SystemInfoTreeShowsTheHostsValues()
        ' done is checked before the first pump, so ShowForm returns at once. The tree must
        ' therefore already be filled when Show returns.
        Using form = ShowForm(Function(f) True)
            Dim nodes As New List(Of String)
            For Each node As TreeNode In form.TV.Nodes
                nodes.Add(node.Text)
            Next
            Assert.Contains("Operating System Info", nodes)
            Assert.Contains("Machine Name : " & Environment.MachineName, nodes)
            Assert.Contains("User Name : " & Environment.UserName, nodes)
            Assert.Contains("Processor Vendor : TestVendor", nodes)
            Assert.Contains("Processor Name : Test Processor 9000", nodes)
            Assert.Contains("Processor Type : Family 1 Model 2 Stepping 3", nodes)
            Assert.Contains(" # of Processor : " & Environment.ProcessorCount, nodes)
            Assert.Contains("Processor MHz : 1234", nodes)
            Assert.Contains("System Product Name  : Test Product", nodes)
            Assert.Contains("BIOS Vendor : Test BIOS Vendor", nodes)
            Assert.Contains("BIOS Version : T.1", nodes)
            ' The test key has no BIOSReleaseDate, so this "4" is the default the form passes to
            ' GetValue.
            Assert.Contains("BIOS Release Date : 4", nodes)
        End Using
    End Sub
End Class
