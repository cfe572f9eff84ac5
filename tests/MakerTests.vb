Imports System.Drawing
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' The setup maker (sbm.exe), run from a copy of the build folder with a HOME of the test's own
''' whose first folder, "files", is the folder of files that the folder dialog picks.
''' </summary>
Public MustInherit Class MakerSession
    Implements IDisposable

    Protected ReadOnly Folder As String = CopyOfBuild()
    Protected ReadOnly Home As String = NewFolder()
    Protected ReadOnly Picture As String = Path.Combine(NewFolder(), "background.png")

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Home, "files", "sub"))
        File.WriteAllText(Path.Combine(Home, "files", "readme.txt"), "the user's file")
        File.WriteAllBytes(Path.Combine(Home, "files", "sub", "data.bin"), New Byte() {0, 1, 2, 253, 254, 255})
        Using image As New Bitmap(690, 356)
            image.Save(Picture, Imaging.ImageFormat.Png)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndAll()
    End Sub

    Protected ReadOnly Property Package As String
        Get
            Return Path.Combine(Folder, "Your Setup")
        End Get
    End Property

    Protected Function StartMaker() As Process
        Dim maker As Process = Start(Path.Combine(Folder, "sbm.exe"), Folder, Home)
        WaitFor("Build")
        Thread.Sleep(500)
        Return maker
    End Function

    ''' <summary>Clicks into the text box that stands right of a label, and types.</summary>
    Protected Sub TypeBeside(ByVal label As String, ByVal text As String)
        Dim w As Win = WaitFor(label)
        ClickAt(w.X + w.Width + 60, w.Y + 8)
        TypeText(text)
    End Sub

    ''' <summary>A background picker (the upper row of the two buttons of that name).</summary>
    Protected Sub PickBackground(ByVal page As String)
        Click(page, 0)
        OpenFile("Select Images", Picture)
    End Sub

    Protected Sub ChooseFilesFolder()
        Click("Select Your Folder Of Files")
        ChooseFirstFolderOfHome()
        Thread.Sleep(500)
    End Sub

    ''' <summary>The full form: title, licence text, the six backgrounds and the folder of files.</summary>
    Protected Sub FillForm(ByVal title As String)
        TypeBeside("&Title Of Software:", title)
        TypeBeside("L&icense Agreement:", "Licence of " & title)
        For Each page As String In {"Welcome", "License Yes", "Installation", "Confirmation", "Installing", "Finish"}
            PickBackground(page)
        Next
        ChooseFilesFolder()
    End Sub

    ' Music, the registry file, the extra exe and the batch file, each through its own dialog.
    Protected Sub AddExtras(ByVal music As String, ByVal registry As String, ByVal program As String, ByVal batch As String)
        Click("Add Music")
        OpenFile("Select Music", music)
        Click("Add Registry")
        OpenFile("Open", registry)
        Click("Add Aditional file(*.exe) to open automaticlly at install")
        OpenFile("Open", program)
        Click("Add Aditional file(*.bat) to open automaticlly at install")
        OpenFile("Open", batch)
    End Sub

    ''' <summary>Build, answered once the "Build" message shows.</summary>
    Protected Sub BuildPackage()
        Click("Build")
        WaitFor("OK", 0, 60)
        Key("Return")
    End Sub

    Protected Sub AssertSameFiles(ByVal expected As String, ByVal actual As String)
        Dim names As String() = Directory.GetFiles(expected, "*", SearchOption.AllDirectories).Select(Function(f) f.Substring(expected.Length)).OrderBy(Function(f) f).ToArray()
        Assert.Equal(names, Directory.GetFiles(actual, "*", SearchOption.AllDirectories).Select(Function(f) f.Substring(actual.Length)).OrderBy(Function(f) f).ToArray())
        For Each name As String In names
            Assert.Equal(File.ReadAllBytes(expected & name), File.ReadAllBytes(actual & name))
        Next
    End Sub

End Class

''' <summary>The maker's jobs.</summary>
Public Class MakerTests
    Inherits MakerSession

    ' The start empties "Your Setup" and removes the leftovers of an earlier run.
    <Fact>
    Public Sub StartEmptiesYourSetupAndRemovesLeftovers()
        Directory.CreateDirectory(Package)
        File.WriteAllText(Path.Combine(Package, "old.txt"), "")
        For Each leftover As String In {"files.sbf", "AllOK.txt", "sbupdate.txt"}
            File.WriteAllText(Path.Combine(Folder, leftover), "")
        Next

        StartMaker()

        Assert.Empty(Directory.GetFileSystemEntries(Package))
        For Each leftover As String In {"files.sbf", "AllOK.txt", "sbupdate.txt"}
            Assert.False(File.Exists(Path.Combine(Folder, leftover)), leftover)
        Next
    End Sub

    ' The borderless window follows the mouse dragged on its background.
    <Fact>
    Public Sub DraggingTheBackgroundMovesTheWindow()
        StartMaker()
        Dim before As Win = WaitFor("SetupBox")

        Run("xdotool", "mousemove " & before.X + 400 & " " & before.Y + 20)
        Run("xdotool", "mousedown 1")
        For stepsTaken As Integer = 1 To 5
            Run("xdotool", "mousemove " & before.X + 400 + stepsTaken * 10 & " " & before.Y + 20 + stepsTaken * 8)
            Thread.Sleep(100)
        Next
        Run("xdotool", "mouseup 1")
        Thread.Sleep(500)

        Dim after As Win = WaitFor("SetupBox")
        Assert.Equal(before.X + 50, after.X)
        Assert.Equal(before.Y + 40, after.Y)
    End Sub

    ' Moves the mouse onto that point and presses there, checking its colour under the mouse and
    ' while pressed.
    Private Sub HoverAndPress(ByVal x As Integer, ByVal y As Integer, ByVal hover As String, ByVal press As String)
        Run("xdotool", "mousemove " & x & " " & y)
        Thread.Sleep(1500)
        Assert.Equal(hover, PixelAt(x, y))
        Run("xdotool", "mousedown 1")
        Thread.Sleep(500)
        Assert.Equal(press, PixelAt(x, y))
        Run("xdotool", "mouseup 1")
    End Sub

    ' The minimise and close pictures change under the mouse and when pressed; close quits.
    <Fact>
    Public Sub MinimiseAndCloseButtonsShowHoverAndPressImages()
        Dim maker As Process = StartMaker()
        Dim form As Win = WaitFor("SetupBox")
        Dim minimiseX As Integer = form.X + form.Width * (649 + 17) \ 735
        Dim minimiseY As Integer = form.Y + form.Height * (33 + 9) \ 485
        Dim closeX As Integer = form.X + form.Width * (688 + 13) \ 735
        Dim closeY As Integer = form.Y + form.Height * (18 + 17) \ 485

        Assert.Equal("64,64,64", PixelAt(minimiseX, minimiseY))
        HoverAndPress(minimiseX, minimiseY, "128,128,128", "192,192,192")
        Run("xdotool", "mousemove " & form.X + 400 & " " & form.Y + 20)
        Thread.Sleep(800)
        Assert.Equal("64,64,64", PixelAt(minimiseX, minimiseY))

        HoverAndPress(closeX, closeY, "192,0,0", "255,0,0")
        Assert.True(Ends(maker))
    End Sub

    ' Each preview button shows its example background; only Installing shows the bar's place.
    <Fact>
    Public Sub PreviewButtonsShowTheirExampleBackground()
        StartMaker()
        Dim examples As New Dictionary(Of String, String) From {
            {"Welcome", "0,0,128"}, {"License Yes", "0,128,0"}, {"License No", "128,0,128"}, {"Installation", "0,128,128"},
            {"Confirmation", "128,128,0"}, {"Installing", "0,0,255"}, {"Finish", "255,128,0"}}
        For Each example As KeyValuePair(Of String, String) In examples
            Click(example.Key, 1)
            Dim preview As Win = WaitFor("Preview")
            Thread.Sleep(500)
            Assert.Equal(example.Value, PixelAt(preview.X + preview.Width \ 2, preview.Y + 20))
            Dim barPlace As String = PixelAt(preview.X + preview.Width * 464 \ 690, preview.Y + preview.Height * 228 \ 448)
            Assert.Equal(If(example.Key = "Installing", "0,255,0", example.Value), barPlace)
            CloseBox(preview)
            WaitGone("Preview")
        Next
    End Sub

    ' About opens Form4 here (no C:\Windows\System32\dwmapi.dll), and OK closes it.
    <Fact>
    Public Sub AboutShowsTheVersionAndOkClosesIt()
        StartMaker()
        Click("About")
        WaitFor("About SetupBox")
        WaitFor("v2.2")
        WaitFor("SetupBox By Tortevia Bratefen")
        Click("OK")
        WaitGone("About SetupBox")
    End Sub

    ' Launch License Manager starts it; once it is missing, the failure is logged.
    <Fact>
    Public Sub LaunchLicenseManagerStartsItOrLogsItsAbsence()
        StartMaker()
        Click("Launch License Manager")
        WaitFor("SetupBox License Manager")
        Key("Return")
        WaitGone("SetupBox License Manager")

        File.Delete(Path.Combine(Folder, "SetupBox License Manager.exe"))
        Click("Launch License Manager")
        WaitFor("Setupbox")
        Key("Return")
        Assert.Single(Logged(Folder, " - Opening License Manager - sbm - "))
    End Sub

    ' Each background picker copies the picture under its page's name and is used up.
    <Fact>
    Public Sub BackgroundPickersCopyThePictureOnce()
        StartMaker()
        For Each page As String In {"Welcome", "License No", "Installation", "Confirmation", "Installing", "Finish"}
            PickBackground(page)
        Next
        For Each name As String In {"tcwsb", "tclsb", "tcisb", "tccsb", "tcinsb", "tcfsb"}
            Assert.Equal(File.ReadAllBytes(Picture), File.ReadAllBytes(Path.Combine(Package, name & ".sbpix")))
        Next

        ' License No used up License Yes too, as both write tclsb.sbpix.
        Click("License Yes", 0)
        Click("Welcome", 0)
        Thread.Sleep(1000)
        Assert.Empty(Named("Select Images"))
    End Sub

    ' The chosen folder, subfolders included, is copied to Components.
    <Fact>
    Public Sub FolderOfFilesIsCopiedToComponents()
        StartMaker()
        ChooseFilesFolder()
        AssertSameFiles(Path.Combine(Home, "files"), Path.Combine(Folder, "Components"))
    End Sub

    ' Music, the registry file with its helper, and the extra exe and batch file are
    ' copied into the package under their fixed names.
    <Fact>
    Public Sub ExtrasAreCopiedUnderTheirPackageNames()
        Dim extras As String = NewFolder()
        For Each name As String In {"song.mp3", "keys.reg", "tool.exe", "script.bat"}
            File.WriteAllText(Path.Combine(extras, name), "content of " & name)
        Next
        StartMaker()

        AddExtras(Path.Combine(extras, "song.mp3"), Path.Combine(extras, "keys.reg"), Path.Combine(extras, "tool.exe"), Path.Combine(extras, "script.bat"))

        Assert.Equal("content of song.mp3", File.ReadAllText(Path.Combine(Package, "midi.mp3")))
        Assert.Equal("content of keys.reg", File.ReadAllText(Path.Combine(Package, "Test.reg")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "sbre.dat")), File.ReadAllBytes(Path.Combine(Package, "sbre.exe")))
        Assert.Equal("content of tool.exe", File.ReadAllText(Path.Combine(Package, "sbext.exe")))
        Assert.Equal("content of script.bat", File.ReadAllText(Path.Combine(Package, "sbextb.bat")))
    End Sub

    ' New empties "Your Setup" and makes the pickers usable again.
    <Fact>
    Public Sub NewEmptiesThePackageAndFreesThePickers()
        StartMaker()
        PickBackground("Welcome")
        Click("New")
        WaitFor("OK")
        Key("Return")
        Assert.Empty(Directory.GetFileSystemEntries(Package))

        PickBackground("Welcome")
        Assert.True(File.Exists(Path.Combine(Package, "tcwsb.sbpix")))
    End Sub

    ' A full form builds the package; after New a second Build works too.
    <Fact>
    Public Sub BuildMakesTheEncryptedPackageAndBuildsAgainAfterNew()
        StartMaker()
        FillForm("First")
        BuildPackage()

        Assert.Equal("ab4gdth3ytr/3dsfg4==" & vbCrLf, File.ReadAllText(Path.Combine(Package, "sblc.dll")))
        Assert.Equal("First", File.ReadAllLines(Path.Combine(Package, "pnsb.dll"))(0))
        Assert.Equal("Licence of First", File.ReadAllLines(Path.Combine(Package, "lagmt.dll"))(0))
        For Each part As String In {"AIEncryptor.dll", "AxInterop.WMPLib.dll", "Interop.WMPLib.dll", "sb.exe", "Decompiler.exe"}
            Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, part)), File.ReadAllBytes(Path.Combine(Package, part)))
        Next
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "engine.exe")), File.ReadAllBytes(Path.Combine(Package, "Setup.exe")))
        For Each name As String In {"tcwsb", "tclsb", "tcisb", "tccsb", "tcinsb", "tcfsb"}
            Assert.True(File.Exists(Path.Combine(Package, name & ".sbpix")), name)
        Next
        Assert.True(File.Exists(Path.Combine(Package, "files.sbfe")))
        Assert.False(File.Exists(Path.Combine(Package, "files.sbfh")))
        Assert.False(File.Exists(Path.Combine(Folder, "files.sbf")))
        Assert.False(File.Exists(Path.Combine(Folder, "AllOK.txt")))
        Assert.False(Directory.Exists(Path.Combine(Folder, "Components")))

        Click("New")
        WaitFor("OK")
        Key("Return")
        FillForm("Second")
        BuildPackage()
        Assert.Equal("Second", File.ReadAllLines(Path.Combine(Package, "pnsb.dll"))(0))
        Assert.True(File.Exists(Path.Combine(Package, "files.sbfe")))
        Assert.Empty(Logged(Folder, " - sbm - "))
    End Sub

    ' With one background missing Build refuses and writes nothing.
    <Fact>
    Public Sub BuildWithAFlagEmptyAsksForTheFullForm()
        StartMaker()
        For Each page As String In {"Welcome", "License Yes", "Installation", "Confirmation", "Installing"}
            PickBackground(page)
        Next
        ChooseFilesFolder()
        Click("Build")
        WaitFor("OK")
        Key("Return")
        Thread.Sleep(1000)

        Assert.Equal(5, Directory.GetFiles(Package).Length)
        Assert.False(File.Exists(Path.Combine(Package, "sblc.dll")))
        Assert.True(Directory.Exists(Path.Combine(Folder, "Components")))
    End Sub

    ' A part missing makes Build fail the logged way.
    <Fact>
    Public Sub BuildWithAPartMissingIsLogged()
        File.Delete(Path.Combine(Folder, "sb.exe"))
        StartMaker()
        FillForm("Broken")
        Click("Build")
        WaitFor("Setupbox")
        Key("Return")
        Assert.Single(Logged(Folder, " - Build Button - sbm - "))
    End Sub

    ' Update compares the notice's first line with the running version.
    <Theory>
    <InlineData("v2.3", "SetupBox v2.3 is out.")>
    <InlineData("v2.2", "SetupBox v2.2 is up to date.")>
    Public Sub UpdateSaysWhetherANewVersionIsOut(ByVal notice As String, ByVal answer As String)
        Dim noticeFile As String = Path.Combine(NewFolder(), "sbupdate.txt")
        File.WriteAllText(noticeFile, notice & vbLf)
        File.WriteAllText(Path.Combine(Folder, "sbupdate.dll"), New Uri(noticeFile).AbsoluteUri)
        StartMaker()
        Click("Update")
        WaitFor(answer)
        Click("OK")
        WaitGone(answer)
    End Sub

    ' An address that can't be read is logged.
    <Fact>
    Public Sub UpdateFromAnUnreadableAddressIsLogged()
        File.WriteAllText(Path.Combine(Folder, "sbupdate.dll"), New Uri(Path.Combine(Home, "no-such-notice.txt")).AbsoluteUri)
        StartMaker()
        Click("Update")
        WaitFor("Setupbox")
        Key("Return")
        Assert.Single(Logged(Folder, " - Update - sbm - "))
    End Sub
End Class
