Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' The parts together: the maker builds a package through its window, and that package's
''' Setup.exe, started from "Your Setup", installs it.
''' </summary>
Public Class WholeTests
    Inherits MakerSession

    Private Function StartSetup(ByVal title As String, ByVal workingFolder As String, ByVal home As String) As Process
        Dim setup As Process = Start(Path.Combine(Package, "Setup.exe"), workingFolder, home)
        WaitFor(title & " | SetupBox By Tortevia Bratefen")
        Thread.Sleep(500)
        Click("N&ext >")
        WaitFor("License Details")
        Return setup
    End Function

    ' The whole chain: every extra of the maker reaches the installed machine, and the files land
    ' in the default destination byte for byte, over an earlier install.
    <Fact>
    Public Sub BuiltPackageInstallsItsFilesAndRunsItsExtras()
        Dim extras As String = NewFolder()
        File.WriteAllText(Path.Combine(extras, "song.mp3"), "music")
        File.WriteAllText(Path.Combine(extras, "keys.reg"), "Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf &
            "[HKEY_CURRENT_USER\Software\SetupBoxTest]" & vbCrLf & """Greeting""=""Hello from the package""" & vbCrLf)
        For Each extra As String In {"tool.exe", "script.sh"}
            File.WriteAllText(Path.Combine(extras, extra), "#!/bin/sh" & vbLf & "echo ran > '" & Path.Combine(extras, extra & ".ran") & "'" & vbLf)
            Run("chmod", "+x """ & Path.Combine(extras, extra) & """")
        Next
        StartMaker()
        FillForm("ChainApp")
        AddExtras(Path.Combine(extras, "song.mp3"), Path.Combine(extras, "keys.reg"), Path.Combine(extras, "tool.exe"), Path.Combine(extras, "script.sh"))
        BuildPackage()
        EndAll()

        Dim machine As String = NewFolder()
        Dim user As String = NewFolder()
        ' A file of an earlier install in the destination is replaced.
        Directory.CreateDirectory(Path.Combine(machine, "C:", "Program Files", "ChainApp"))
        File.WriteAllText(Path.Combine(machine, "C:", "Program Files", "ChainApp", "readme.txt"), "an earlier install's file")
        Dim setup As Process = StartSetup("ChainApp", machine, user)
        Click("N&ext >")
        WaitFor("Choose Installation Distination")
        Click("N&ext >")
        WaitFor("Comfirmation")
        Click("N&ext >")
        WaitFor("Install wizard has finished installing,", 0, 120)

        AssertSameFiles(Path.Combine(Home, "files"), Path.Combine(machine, "C:", "Program Files", "ChainApp"))
        Assert.Contains(Directory.GetFiles(Path.Combine(user, ".mono", "registry"), "values.xml", SearchOption.AllDirectories),
            Function(values) File.ReadAllText(values).Contains("Hello from the package"))
        Assert.True(File.Exists(Path.Combine(extras, "tool.exe.ran")))
        Assert.True(File.Exists(Path.Combine(extras, "script.sh.ran")))
        Assert.False(File.Exists(Path.Combine(Package, "files.sbf")))
        Assert.False(File.Exists(Path.Combine(Package, "AllOk.txt")))

        Dim finishButton As Win = Named("Finish").First(Function(w) w.Height < 60)
        ClickAt(finishButton.X + finishButton.Width \ 2, finishButton.Y + finishButton.Height \ 2)
        Assert.True(Ends(setup))
    End Sub

    ' A package built with Enable License on stops at the License page: Next stays disabled and a
    ' wrong licence shows the false image.
    <Fact>
    Public Sub LicensedPackageStopsAtTheLicensePage()
        StartMaker()
        FillForm("LicensedApp")
        Click("Enable License")
        BuildPackage()
        EndAll()

        StartSetup("LicensedApp", NewFolder(), NewFolder())
        Dim window As Win = WaitFor("LicensedApp | SetupBox By Tortevia Bratefen")
        EngineTests.TypeBeside(window, "Li&cense:", 227, 9, "d3JvbmcgbGljZW5jZQ==")
        Assert.Equal("220,0,0", EngineTests.VerifiedImage(window))
        Click("N&ext >")
        Thread.Sleep(1000)
        Assert.Empty(Named("Choose Installation Distination"))
    End Sub
End Class
