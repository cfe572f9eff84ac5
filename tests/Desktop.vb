Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Xunit

' The programs are windows on one X display: the tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A window on the X display, as xwininfo lists it: its text and its place on the screen.
''' </summary>
Public Class Win
    Public Id As IntPtr
    Public Name As String
    Public X, Y, Width, Height As Integer
End Class

''' <summary>
''' Drives the programs as a user does: each runs under mono with MONO_IOMAP=all in a folder of its
''' own, on the X display that the tests run on; xdotool clicks and types, xwininfo reads the
''' windows (Mono names each control's window after its text) and ImageMagick reads the screen.
''' </summary>
Public Module Desktop

    ''' <summary>The root build folder, bin/ beside SetupBox.slnx.</summary>
    Public Function BuildFolder() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "SetupBox.slnx"))
            folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return Path.Combine(folder, "bin")
    End Function

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sbtest-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A fresh copy of the build folder.</summary>
    Public Function CopyOfBuild() As String
        Dim folder As String = NewFolder()
        For Each file As String In Directory.GetFiles(BuildFolder())
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Return folder
    End Function

    Private ReadOnly started As New List(Of Process)

    ' What the started programs wrote to standard error, for the failures' messages.
    Public ReadOnly Output As New Text.StringBuilder

    ''' <summary>Starts a program under mono, with its working folder and, if given, a HOME of its own.</summary>
    Public Function Start(ByVal program As String, ByVal workingFolder As String, Optional ByVal home As String = Nothing) As Process
        Dim info As New ProcessStartInfo("mono", """" & program & """")
        info.UseShellExecute = False
        info.WorkingDirectory = workingFolder
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        If home IsNot Nothing Then info.EnvironmentVariables("HOME") = home
        info.RedirectStandardError = True
        Dim proc As Process = Process.Start(info)
        AddHandler proc.ErrorDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then SyncLock Output : Output.AppendLine(e.Data) : End SyncLock
        proc.BeginErrorReadLine()
        started.Add(proc)
        Return proc
    End Function

    ''' <summary>
    ''' Ends every program that the tests started, and whatever those started in turn, and puts the
    ''' pointer back in the middle of the screen: with no window manager, keys go to the window
    ''' under it, and a message box shows there.
    ''' </summary>
    Public Sub EndAll()
        Run("xdotool", "mousemove 640 512")
        For Each proc As Process In started
            If Not proc.HasExited Then proc.Kill()
        Next
        started.Clear()
        Output.Clear()
        Run("pkill", "-f sbtest-")
        Thread.Sleep(300)
    End Sub

    Public Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using proc As Process = Process.Start(info)
            Dim output As String = proc.StandardOutput.ReadToEnd()
            proc.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>Every named window on the display, top-level windows and controls alike.</summary>
    Public Function Windows() As List(Of Win)
        Dim found As New List(Of Win)
        ' A text box's name keeps its line breaks, so a name may run over several lines.
        Dim pattern As New Regex("(0x[0-9a-f]+) ""(.*?)"": \([^)]*\)\s+(\d+)x(\d+)\+-?\d+\+-?\d+\s+\+(-?\d+)\+(-?\d+)", RegexOptions.Singleline)
        For Each m As Match In pattern.Matches(Run("xwininfo", "-root -tree"))
            found.Add(New Win With {.Id = New IntPtr(Convert.ToInt64(m.Groups(1).Value, 16)), .Name = m.Groups(2).Value,
                .Width = CInt(m.Groups(3).Value), .Height = CInt(m.Groups(4).Value), .X = CInt(m.Groups(5).Value), .Y = CInt(m.Groups(6).Value)})
        Next
        Return found
    End Function

    ''' <summary>The windows of that text, top to bottom, then left to right; empty if none.</summary>
    Public Function Named(ByVal name As String) As List(Of Win)
        Return Windows().Where(Function(w) w.Name = name).OrderBy(Function(w) w.Y).ThenBy(Function(w) w.X).ToList()
    End Function

    ''' <summary>Waits for a window of that text and returns the first (index picks another).</summary>
    Public Function WaitFor(ByVal name As String, Optional ByVal index As Integer = 0, Optional ByVal seconds As Integer = 30) As Win
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do
            Dim found As List(Of Win) = Named(name)
            If found.Count > index Then Return found(index)
            If DateTime.Now > deadline Then Throw New TimeoutException("no window """ & name & """ among: " & String.Join(" | ", Windows().Select(Function(w) w.Name)) & vbLf & Output.ToString())
            Thread.Sleep(250)
        Loop
    End Function

    ''' <summary>Waits until no window of that text is left.</summary>
    Public Sub WaitGone(ByVal name As String, Optional ByVal seconds As Integer = 30)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do While Named(name).Count > 0
            If DateTime.Now > deadline Then Throw New TimeoutException("window """ & name & """ stays")
            Thread.Sleep(250)
        Loop
    End Sub

    Public Sub ClickAt(ByVal x As Integer, ByVal y As Integer)
        Run("xdotool", "mousemove " & x & " " & y)
        Thread.Sleep(150)
        Run("xdotool", "click 1")
        Thread.Sleep(500)
    End Sub

    ''' <summary>Clicks the middle of the window of that text (index picks among several).</summary>
    Public Sub Click(ByVal name As String, Optional ByVal index As Integer = 0)
        Dim w As Win = WaitFor(name, index)
        ClickAt(w.X + w.Width \ 2, w.Y + w.Height \ 2)
    End Sub

    Public Sub TypeText(ByVal text As String)
        Run("xdotool", "type --delay 30 """ & text & """")
        Thread.Sleep(300)
    End Sub

    Public Sub Key(ByVal keys As String)
        Run("xdotool", "key " & keys)
        Thread.Sleep(700)
    End Sub

    ''' <summary>Answers an OpenFileDialog: the full path typed into its file name, then Enter.</summary>
    Public Sub OpenFile(ByVal dialogTitle As String, ByVal file As String)
        WaitFor(dialogTitle)
        Thread.Sleep(700)
        TypeText(file)
        Key("Return")
        WaitGone(dialogTitle)
    End Sub

    ''' <summary>
    ''' Answers Mono's FolderBrowserDialog, a tree from Desktop with no text box: a click on Desktop,
    ''' down to Personal (the program's HOME), into its first folder, OK.
    ''' </summary>
    Public Sub ChooseFirstFolderOfHome()
        Dim dialog As Win = WaitFor("Browse For Folder")
        Thread.Sleep(1000)
        ClickAt(dialog.X + 80, dialog.Y + 70)
        Key("Down")
        ' Right opens a closed node and goes into an open one, so twice ends on the first folder.
        Key("Right")
        Key("Right")
        Click("OK")
    End Sub

    ''' <summary>The colour of one pixel of the screen, as "r,g,b".</summary>
    Public Function PixelAt(ByVal x As Integer, ByVal y As Integer) As String
        Dim text As String = Run("import", "-window root -crop 1x1+" & x & "+" & y & " -depth 8 txt:-")
        Dim m As Match = Regex.Match(text, "\((\d+),(\d+),(\d+)")
        Return m.Groups(1).Value & "," & m.Groups(2).Value & "," & m.Groups(3).Value
    End Function

    ''' <summary>Waits until the process ends by itself.</summary>
    Public Function Ends(ByVal proc As Process, Optional ByVal seconds As Integer = 20) As Boolean
        Return proc.WaitForExit(seconds * 1000)
    End Function

    ' The window's close box: a window manager sends the window WM_DELETE_WINDOW.
    <StructLayout(LayoutKind.Explicit, Size:=192)>
    Private Structure XClientMessageEvent
        <FieldOffset(0)> Public type As Integer
        <FieldOffset(32)> Public window As IntPtr
        <FieldOffset(40)> Public messageType As IntPtr
        <FieldOffset(48)> Public format As Integer
        <FieldOffset(56)> Public data0 As IntPtr
    End Structure

    <DllImport("libX11.so.6")>
    Private Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")>
    Private Function XInternAtom(ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    End Function
    <DllImport("libX11.so.6")>
    Private Function XSendEvent(ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByRef message As XClientMessageEvent) As Integer
    End Function
    <DllImport("libX11.so.6")>
    Private Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function

    Public Sub CloseBox(ByVal w As Win)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        Dim message As New XClientMessageEvent With {.type = 33, .window = w.Id, .format = 32,
            .messageType = XInternAtom(display, "WM_PROTOCOLS", False), .data0 = XInternAtom(display, "WM_DELETE_WINDOW", False)}
        XSendEvent(display, w.Id, False, IntPtr.Zero, message)
        XCloseDisplay(display)
        Thread.Sleep(700)
    End Sub

    ''' <summary>The crash log's lines that name this context.</summary>
    Public Function Logged(ByVal folder As String, ByVal context As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, "CrashBox.dll")).Where(Function(l) l.Contains(context)).ToArray()
    End Function
End Module
