Imports System.IO

''' <summary>
''' Form1 is a borderless window, so it drags itself by hand, gathers the installer parts into the
''' "Your Setup" folder and starts the build.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Scratch point reused by each drag step. It is overwritten in full before each Me.Location
    ''' assignment.
    ''' </summary>
    Dim Point As New Point
    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor, recorded at mouse-down and kept for
    ''' the whole drag.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Keeps the grabbed point under the cursor. Form at (100,50), press at screen (130,60) gives
    ''' X=30, Y=10; moving to (200,100) places the form at (170,90).
    ''' </summary>
    Private Sub Form_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then
            Point = MousePosition
            Point.X = Point.X - X
            Point.Y = Point.Y - Y
            Me.Location = Point
        End If
    End Sub

    ''' <summary>
    ''' Must run before any MouseMove with the left button down, or the drag uses a stale or zero
    ''' offset and the form jumps.
    ''' </summary>
    Private Sub Form_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub GraphicsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton1.Click
        ' Form2 is reused between previews, so each preview button sets both the image and
        ' PictureBox2 visibility before showing it.
        Form2.PictureBox1.BackgroundImage = My.Resources.welcome
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton2.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.license_yes
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton4.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.license_not
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton3.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.installation
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton6.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.comfirmation
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton5.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.installing
        ' The "installing" preview is the only one that shows PictureBox2; every other preview
        ' hides it again.
        Form2.PictureBox2.Visible = True
        Form2.ShowDialog()
    End Sub

    Private Sub GraphicsButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton7.Click
        Form2.PictureBox1.BackgroundImage = My.Resources.finish
        Form2.PictureBox2.Visible = False
        Form2.ShowDialog()
    End Sub


    Private Sub GraphicsButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton15.Click
        Try
            ' The presence of this DLL at a fixed System32 path decides between Form3 and Form4.
            If My.Computer.FileSystem.FileExists("C:\Windows\System32\dwmapi.dll") Then
                Form3.ShowDialog()
            Else
                Form4.ShowDialog()
            End If
        Catch ex As Exception
            ' Every handler logs the same way. It reads all of CrashBox.dll, appends a timestamped
            ' line with a context tag, and writes the whole text back. CrashBox.dll must already
            ' exist beside the executable. If the read throws, that exception leaves this catch
            ' block unhandled.
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - About Button - sbm - " + ErrorToString() + " ")
            ' A StreamWriter opened on a path truncates the file, so the text read above must hold
            ' the full old log before this line runs.
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        End
    End Sub

    Private Sub GraphicsButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton17.Click
        Try
            ' Shell returns as soon as the process starts and does not wait for it. A missing
            ' executable throws and is logged below.
            Shell(Application.StartupPath & "\SetupBox License Manager.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Opening License Manager - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' Starts each session with an empty "Your Setup" folder, so parts from an earlier run are not
    ''' packaged.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\Your Setup") Then
                My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\Your Setup", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\Your Setup")
            Else
                My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\Your Setup")
            End If
            ' Removes build outputs and markers left by an earlier run. Timer1 treats AllOK.txt as
            ' "build finished", so a leftover copy would end the next build on its first tick.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\files.sbf") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\files.sbf")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\AllOK.txt") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\AllOK.txt")
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\sbupdate.txt") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\sbupdate.txt")
            End If

        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Main Startup Loading - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try

    End Sub

    Private Sub GraphicsButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton14.Click
        Try
            OpenFileDialog1.ShowDialog()
            ' Copies to a fixed name that the package relies on. CopyFile does not overwrite by
            ' default, so a second copy to the same name throws. Disabling the button prevents
            ' that.
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tcwsb.sbpix")
            GraphicsButton14.Enabled = False
            ' TextBox4 to TextBox10 are hidden flags. "1" means that background has been supplied,
            ' and Build refuses to run while any of them is empty.
            TextBox4.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Welcome Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton13.Click
        Try
            OpenFileDialog1.ShowDialog()
            ' "License Yes" and "License No" both write tclsb.sbpix, so choosing either one fills
            ' both flags and disables both buttons.
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tclsb.sbpix")
            GraphicsButton13.Enabled = False
            GraphicsButton12.Enabled = False
            TextBox5.Text = "1"
            TextBox6.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - license yes Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton12.Click
        Try
            OpenFileDialog1.ShowDialog()
            ' Same target file as the "License Yes" handler, so the state is set the same way.
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tclsb.sbpix")
            GraphicsButton12.Enabled = False
            GraphicsButton13.Enabled = False
            TextBox6.Text = "1"
            TextBox5.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - license no Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton11.Click
        Try
            OpenFileDialog1.ShowDialog()
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tcisb.sbpix")
            GraphicsButton11.Enabled = False
            TextBox7.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - installation Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton10.Click
        Try
            OpenFileDialog1.ShowDialog()
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tccsb.sbpix")
            GraphicsButton10.Enabled = False
            TextBox8.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - confirmation Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton9.Click
        Try
            OpenFileDialog1.ShowDialog()
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tcinsb.sbpix")
            GraphicsButton9.Enabled = False
            TextBox9.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - installing Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphicsButton8.Click
        Try
            OpenFileDialog1.ShowDialog()
            My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, Application.StartupPath + "\Your Setup\tcfsb.sbpix")
            GraphicsButton8.Enabled = False
            TextBox10.Text = "1"
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " -finish Background adding - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' Empties "Your Setup" and returns the form to its start state. DeleteDirectory throws if the
    ''' folder is missing, and the failure is logged.
    ''' </summary>
    Private Sub GraphicsButton18_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton18.Click
        Try
            My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\Your Setup", FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\Your Setup")
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
            TextBox7.Text = ""
            TextBox8.Text = ""
            TextBox9.Text = ""
            TextBox10.Text = ""
            GraphicsButton8.Enabled = True
            GraphicsButton9.Enabled = True
            GraphicsButton10.Enabled = True
            GraphicsButton11.Enabled = True
            GraphicsButton12.Enabled = True
            GraphicsButton13.Enabled = True
            GraphicsButton14.Enabled = True
            GraphicsButton20.Enabled = True
            GraphicsButton19.Enabled = True
            CheckBox1.Checked = False
            MsgBox("AllDone!", MsgBoxStyle.Information)
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - New Button - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' Build requires the files folder (TextBox3) and all background flags. The title and licence
    ''' text are written even when empty.
    ''' </summary>
    Private Sub GraphicsButton16_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton16.Click
        Try
            If Not TextBox3.Text = "" Then
                If Not TextBox4.Text = "" Then
                    If Not TextBox5.Text = "" Then
                        If Not TextBox5.Text = "" Then
                            If Not TextBox6.Text = "" Then
                                If Not TextBox7.Text = "" Then
                                    If Not TextBox8.Text = "" Then
                                        If Not TextBox9.Text = "" Then
                                            If Not TextBox10.Text = "" Then
                                                ' Busy image shown for the whole build. Timer1 hides
                                                ' it when the completion marker appears.
                                                PictureBox3.Visible = True
                                                If CheckBox1.Checked = True Then
                                                    ' The licence switch is written as one of two fixed
                                                    ' lines that depend on CheckBox1. Another program
                                                    ' reads these lines, so they must stay byte-for-byte
                                                    ' the same.
                                                    Dim writer4 As New StreamWriter(Application.StartupPath + "\Your Setup\sblc.dll")
                                                    writer4.Write("jytry4dgfjkeytr/3dsfg4==" & vbCrLf)
                                                    writer4.Close()
                                                Else
                                                    Dim writer5 As New StreamWriter(Application.StartupPath + "\Your Setup\sblc.dll")
                                                    writer5.Write("ab4gdth3ytr/3dsfg4==" & vbCrLf)
                                                    writer5.Close()
                                                End If
                                                ' The software title goes to pnsb.dll and the
                                                ' licence text to lagmt.dll, one WriteLine each.
                                                Dim writer As New StreamWriter(Application.StartupPath + "\Your Setup\pnsb.dll")
                                                writer.WriteLine(TextBox1.Text)
                                                writer.Close()
                                                Dim writer1 As New StreamWriter(Application.StartupPath + "\Your Setup\lagmt.dll")
                                                writer1.WriteLine(TextBox2.Text)
                                                writer1.Close()
                                                ' These files are copied without overwrite. A second
                                                ' Build without "New" throws here, because the
                                                ' targets already exist, and the error is logged.
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\engine.exe", Application.StartupPath + "\Your Setup\Setup.exe")
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\AIEncryptor.dll", Application.StartupPath + "\Your Setup\AIEncryptor.dll")
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\AxInterop.WMPLib.dll", Application.StartupPath + "\Your Setup\AxInterop.WMPLib.dll")
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\Interop.WMPLib.dll", Application.StartupPath + "\Your Setup\Interop.WMPLib.dll")
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\sb.exe", Application.StartupPath + "\Your Setup\sb.exe")
                                                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\Decompiler.exe", Application.StartupPath + "\Your Setup\Decompiler.exe")
                                                ' Shell does not wait for compiler.exe to exit.
                                                ' Completion is found by Timer1 polling for
                                                ' AllOK.txt, so the timer is started before the
                                                ' launch.
                                                Timer1.Start()
                                                Shell(IO.Path.Combine(Application.StartupPath, "Compiler.exe"), AppWinStyle.MinimizedFocus)
                                            Else
                                                MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                                            End If
                                        Else
                                            MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                                        End If
                                    Else
                                        MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                                    End If
                                Else
                                    MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                                End If
                            Else
                                MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                            End If
                        Else
                            MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                        End If
                    Else
                        MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                    End If
                Else
                    MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
                End If
            Else
                MsgBox("Fill Out Full Form First!", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Build Button - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the Components folder with the chosen folder. The old one is deleted first because
    ''' CopyDirectory without overwrite throws on any name that already exists.
    ''' </summary>
    Private Sub GraphicsButton19_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton19.Click
        Try
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\Components") Then
                My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\Components", FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
            FolderBrowserDialog1.ShowDialog()
            ' A cancelled folder dialog leaves SelectedPath empty. CopyDirectory then throws, the
            ' flag stays unset, and the button stays enabled.
            My.Computer.FileSystem.CopyDirectory(FolderBrowserDialog1.SelectedPath, Application.StartupPath + "\Components")
            TextBox3.Text = "1"
            GraphicsButton19.Enabled = False
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Selecting Installation Files - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' Polls for the marker written at the end of the build. Until it appears, each tick does
    ''' nothing and the timer keeps running.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\AllOK.txt") Then
                ' The timer is stopped first. WinForms timers still tick while a MsgBox is open,
                ' and a second tick would repeat the copy and delete steps.
                Timer1.Stop()
                ' Moves the build output into the package under the .sbfh name. The file is
                ' copied, then the original is deleted.
                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\files.sbf", Application.StartupPath + "\Your Setup\files.sbfh")
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\files.sbf")
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\AllOK.txt")
                ' Components is needed only while compiler.exe runs and is removed once it reports
                ' completion.
                My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\Components", FileIO.DeleteDirectoryOption.DeleteAllContents)
                ' Encrypts the packaged file. The unencrypted .sbfh is deleted after this call, so
                ' only the encrypted output stays in "Your Setup".
                AiEncryptor1.EncryptFile(Application.StartupPath + "\Your Setup\files.sbfh")
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\Your Setup\files.sbfh")
                PictureBox3.Visible = False
                MsgBox("Build", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Timer1 - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton20_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton20.Click
        Try
            OpenFileDialog2.ShowDialog()
            ' Music is optional. No flag is set, and Build does not check for it.
            My.Computer.FileSystem.CopyFile(OpenFileDialog2.FileName, Application.StartupPath + "\Your Setup\midi.mp3")
            GraphicsButton20.Enabled = False
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Adding Music - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    ''' <summary>
    ''' PictureBox1 and PictureBox2 act as minimise and close buttons. They swap between normal,
    ''' hover and pressed images.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.BackgroundImage = My.Resources.m3
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.BackgroundImage = My.Resources.m2
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackgroundImage = My.Resources.m
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.BackgroundImage = My.Resources.x3
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.BackgroundImage = My.Resources.x2
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackgroundImage = My.Resources.x
    End Sub

    Private Sub GraphicsButton21_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton21.Click
        Try
            OpenFileDialog3.ShowDialog()
            ' The registry file is stored under a fixed name. sbre.dat is copied beside it as
            ' sbre.exe, so the registry step has its helper in the package.
            My.Computer.FileSystem.CopyFile(OpenFileDialog3.FileName, Application.StartupPath + "\Your Setup\Test.reg")
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\sbre.dat", Application.StartupPath + "\Your Setup\sbre.exe")
            GraphicsButton21.Enabled = False
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Adding Registry - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton23_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton23.Click
        Try
            OpenFileDialog4.ShowDialog()
            ' Fixed names: one extra executable and one extra batch file per package. Each button
            ' disables itself after a successful copy.
            My.Computer.FileSystem.CopyFile(OpenFileDialog4.FileName, Application.StartupPath + "\Your Setup\sbext.exe")
            GraphicsButton23.Enabled = False
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Adding Excutable - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton22_Click(ByVal sender As System.Object, ByVal e As Global.System.EventArgs) Handles GraphicsButton22.Click
        Try
            OpenFileDialog5.ShowDialog()
            My.Computer.FileSystem.CopyFile(OpenFileDialog5.FileName, Application.StartupPath + "\Your Setup\sbextb.bat")
            GraphicsButton22.Enabled = False
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Adding Batch - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub

    Private Sub GraphicsButton24_Click(sender As System.Object, e As Global.System.EventArgs) Handles GraphicsButton24.Click
        Form5.ShowDialog()
    End Sub
End Class
