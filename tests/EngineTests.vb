Imports System.Drawing
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' The install engine, run as Setup.exe from a package laid out as the maker lays it out: the
''' engine and its dlls copied from the build folder, the title, licence text, licence switch and
''' six page backgrounds written as the user's input.
''' </summary>
Public Class EngineTests
    Implements IDisposable

    Public Const Freeware As String = "ab4gdth3ytr/3dsfg4=="
    Public Const Licensed As String = "jytry4dgfjkeytr/3dsfg4=="

    ' Each page's background has a colour of its own.
    Private Shared ReadOnly Backgrounds As New Dictionary(Of String, Color) From {
        {"tcwsb", Color.FromArgb(0, 0, 160)}, {"tclsb", Color.FromArgb(0, 160, 0)}, {"tcisb", Color.FromArgb(160, 0, 0)},
        {"tccsb", Color.FromArgb(0, 160, 160)}, {"tcinsb", Color.FromArgb(160, 0, 160)}, {"tcfsb", Color.FromArgb(160, 160, 0)}}

    Private Window As Win

    Public Sub Dispose() Implements IDisposable.Dispose
        EndAll()
    End Sub

    Private Function LayOutPackage(ByVal switchLine As String, Optional ByVal licence As String = Nothing, Optional ByVal music As Boolean = False) As String
        Dim package As String = NewFolder()
        File.Copy(Path.Combine(BuildFolder(), "engine.exe"), Path.Combine(package, "Setup.exe"))
        For Each part As String In {"AIEncryptor.dll", "AxInterop.WMPLib.dll", "Interop.WMPLib.dll", "sb.exe", "Decompiler.exe"}
            File.Copy(Path.Combine(BuildFolder(), part), Path.Combine(package, part))
        Next
        File.WriteAllText(Path.Combine(package, "sblc.dll"), switchLine & vbCrLf)
        File.WriteAllText(Path.Combine(package, "pnsb.dll"), "MyApp" & Environment.NewLine)
        If licence IsNot Nothing Then File.WriteAllText(Path.Combine(package, "lagmt.dll"), licence & Environment.NewLine)
        If music Then File.WriteAllText(Path.Combine(package, "midi.mp3"), "music")
        For Each background As KeyValuePair(Of String, Color) In Backgrounds
            Using image As New Bitmap(690, 356)
                Graphics.FromImage(image).Clear(background.Value)
                image.Save(Path.Combine(package, background.Key & ".sbpix"), Imaging.ImageFormat.Png)
            End Using
        Next
        Return package
    End Function

    Private Function StartSetup(ByVal package As String, Optional ByVal home As String = Nothing) As Process
        Dim setup As Process = Start(Path.Combine(package, "Setup.exe"), NewFolder(), home)
        Window = WaitFor("MyApp | SetupBox By Tortevia Bratefen")
        Thread.Sleep(500)
        Return setup
    End Function

    ''' <summary>The screen at a point of the window given in the designer's coordinates.</summary>
    Private Function WindowPixel(ByVal x As Integer, ByVal y As Integer) As String
        Return PixelAt(Window.X + x * Window.Width \ 690, Window.Y + y * Window.Height \ 448)
    End Function

    Private Function PageShows(ByVal background As String) As Boolean
        Dim c As Color = Backgrounds(background)
        Return WindowPixel(20, 200) = c.R & "," & c.G & "," & c.B
    End Function

    ''' <summary>Clicks into the text box at an offset (in the designer's units) from a label, and types.</summary>
    Friend Shared Sub TypeBeside(ByVal window As Win, ByVal label As String, ByVal dx As Integer, ByVal dy As Integer, ByVal text As String)
        Dim w As Win = WaitFor(label)
        ClickAt(w.X + dx * window.Width \ 690, w.Y + dy * window.Height \ 448)
        TypeText(text)
    End Sub

    ' Clicks Verify and reads the colour of the image beside it.
    Friend Shared Function VerifiedImage(ByVal window As Win) As String
        Dim verify As Win = WaitFor("Verify")
        Click("Verify")
        Return PixelAt(verify.X + 96 * window.Width \ 690, verify.Y - 16 * window.Height \ 448)
    End Function

    Private Sub NextPage(ByVal heading As String)
        Click("N&ext >")
        WaitFor(heading)
    End Sub

    ''' <summary>A click on Next that leaves the wizard on this page.</summary>
    Private Sub NextStays(ByVal heading As String, ByVal nextHeading As String)
        Click("N&ext >")
        Thread.Sleep(1000)
        Assert.NotEmpty(Named(heading))
        Assert.Empty(Named(nextHeading))
    End Sub

    ' The title, the licence text and the backgrounds come from the package; music is handed to
    ' the player; the freeware line lets Next through the License page.
    <Fact>
    Public Sub StartShowsThePackagesTitleLicenceAndBackgrounds()
        StartSetup(LayOutPackage(Freeware, "Licence of MyApp", music:=True))
        WaitFor("MyApp")
        Assert.True(PageShows("tcwsb"))

        NextPage("License Details")
        WaitFor("Licence of MyApp" & Environment.NewLine)
        Assert.True(PageShows("tclsb"))
        NextPage("Choose Installation Distination")
    End Sub

    ' Without lagmt.dll the default text shows; the licensed line keeps Next disabled.
    <Fact>
    Public Sub LicensedPackageWithoutLicenceTextStopsAtTheLicensePage()
        StartSetup(LayOutPackage(Licensed))
        NextPage("License Details")
        WaitFor("No Any License Agreement With This Software.")
        NextStays("License Details", "Choose Installation Distination")
    End Sub

    ' Next through the pages, Back from Confirmation only, the close box refused, Cancel quits.
    <Fact>
    Public Sub NextBackCancelAndTheRefusedCloseBox()
        Dim setup As Process = StartSetup(LayOutPackage(Freeware))
        NextPage("License Details")
        NextPage("Choose Installation Distination")
        Assert.True(PageShows("tcisb"))
        Click("< &Back")
        Thread.Sleep(1000)
        Assert.NotEmpty(Named("Choose Installation Distination"))

        NextPage("Comfirmation")
        Assert.True(PageShows("tccsb"))
        Click("< &Back")
        WaitFor("Choose Installation Distination")
        NextPage("Comfirmation")

        CloseBox(Window)
        Assert.False(setup.HasExited)
        Assert.NotEmpty(Named("MyApp | SetupBox By Tortevia Bratefen"))

        Click("Cancel")
        Assert.True(Ends(setup))
    End Sub

    ' A wrong name, licence or code shows the false image and keeps Next disabled.
    <Theory>
    <InlineData("Someone", "SBLMF", "bm90IGEgbGljZW5jZQ==")>
    <InlineData("Someone", "20991231", "not base64!")>
    <InlineData("Someone", "MjAyNjEyMzE=", "d3JvbmcgbGljZW5jZSB0ZXh0")>
    Public Sub VerifyRefusesAWrongLicence(ByVal name As String, ByVal code As String, ByVal licence As String)
        StartSetup(LayOutPackage(Licensed))
        NextPage("License Details")
        TypeBeside(Window, "&Name:", 150, 9, name)
        TypeBeside(Window, "C&ode:", 118, 8, code)
        TypeBeside(Window, "Li&cense:", 227, 9, licence)
        Assert.Equal("220,0,0", VerifiedImage(Window))
        NextStays("License Details", "Choose Installation Distination")
    End Sub

    ' Browse takes the chosen folder plus the title; Reset puts back the default.
    <Fact>
    Public Sub BrowseAndResetSetTheDestination()
        Dim home As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(home, "dest"))
        StartSetup(LayOutPackage(Freeware), home)
        NextPage("License Details")
        NextPage("Choose Installation Distination")
        WaitFor("C:\Program Files\MyApp")

        Click("B&rowse...")
        ChooseFirstFolderOfHome()
        WaitFor(Path.Combine(home, "dest") & "\MyApp")

        Click("Reset")
        WaitFor("C:\Program Files\MyApp")
    End Sub
End Class
