Imports System.IO
Imports Xunit

''' <summary>
''' The launcher (SetupBox Launcher.exe): it checks its parts in turn, logs the first one missing
''' and quits, or fills its bar and starts the maker.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        EndAll()
    End Sub

    ' Starts the launcher in that folder, answers its crash box and checks that it quits.
    Private Sub CrashBoxShowsAndTheLauncherQuits(ByVal folder As String)
        Dim launcher As Process = Start(Path.Combine(folder, "SetupBox Launcher.exe"), folder)
        WaitFor("Setupbox")
        Click("OK")
        Assert.True(Ends(launcher))
    End Sub

    ' A part missing is appended to the crash log after its old text, the crash box shows, and
    ' the launcher quits once it is answered.
    <Fact>
    Public Sub MissingPartIsLoggedAndTheLauncherQuits()
        Dim folder As String = CopyOfBuild()
        File.Delete(Path.Combine(folder, "sbupdate.dll"))
        File.WriteAllText(Path.Combine(folder, "CrashBox.dll"), "old entry")

        CrashBoxShowsAndTheLauncherQuits(folder)
        Dim log As String = File.ReadAllText(Path.Combine(folder, "CrashBox.dll"))
        Assert.Matches("^old entry\r\n.+ - sbupdate\.dll \r?\n$", log)
        Assert.False(Directory.Exists(Path.Combine(folder, "Your Setup")))
    End Sub

    ' With no crash log to append to, the crash box still shows and the launcher quits.
    <Fact>
    Public Sub MissingPartWithNoCrashLogStillShowsTheCrashBox()
        Dim folder As String = CopyOfBuild()
        File.Delete(Path.Combine(folder, "sbupdate.dll"))
        File.Delete(Path.Combine(folder, "CrashBox.dll"))

        CrashBoxShowsAndTheLauncherQuits(folder)
    End Sub

    ' The parts are checked in order and the first one missing ends the checks.
    <Fact>
    Public Sub OnlyTheFirstMissingPartIsLogged()
        Dim folder As String = CopyOfBuild()
        File.Delete(Path.Combine(folder, "sbupdate.dll"))
        File.Delete(Path.Combine(folder, "AIEncryptor.dll"))

        CrashBoxShowsAndTheLauncherQuits(folder)
        Dim log As String = File.ReadAllText(Path.Combine(folder, "CrashBox.dll"))
        Assert.Contains(" - AIEncryptor.DLL ", log)
        Assert.DoesNotContain("sbupdate.dll", log)
    End Sub

    ' With every part there the bar fills, the maker starts in the same folder and the
    ' launcher quits.
    <Fact>
    Public Sub AllPartsPresentStartsTheMakerAndQuits()
        Dim folder As String = CopyOfBuild()
        Directory.CreateDirectory(Path.Combine(folder, "Your Setup"))
        File.WriteAllText(Path.Combine(folder, "Your Setup", "old.txt"), "from an earlier run")

        Dim launcher As Process = Start(Path.Combine(folder, "SetupBox Launcher.exe"), folder)
        WaitFor("Preparing...")
        Assert.True(Ends(launcher, 60))
        WaitFor("Build")

        Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(folder, "Your Setup")))
        Dim maker As String = Run("pgrep", "-f """ & Path.Combine(folder, "sbm.exe") & """").Trim()
        Assert.NotEqual("", maker)
        Process.GetProcessById(CInt(maker.Split(ControlChars.Lf)(0))).Kill()
    End Sub
End Class
