Imports System.IO
Imports Microsoft.VisualBasic.FileIO
''' <summary>
''' Runs a six-tab setup wizard built from files that sit beside the executable. On load it reads a
''' product name, optional license text, optional looping audio, the tab backgrounds and the fonts,
''' and it unlocks the key step if a marker file matches a fixed string. GlassButton1 moves forward
''' one tab at a time, and while Timer2 runs it keeps that button disabled on the license tab until
''' GlassButton4 accepts a key. Reaching tab 4 starts a chain of timers: Timer4 decrypts the payload
''' and launches a helper, Timer7 waits for the helper to signal completion and then moves
''' Components into the destination, and Timer5 fills the progress bar and then shows the finish
''' tab.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Every close request is cancelled, so the title bar and Alt+F4 cannot close the window; the
    ''' process exits only through the End statements in the button handlers.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        e.Cancel = True
        MyBase.OnFormClosing(e)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim siteURL As String = "http://www.setupbox.example"
        System.Diagnostics.Process.Start(siteURL)
    End Sub


    ''' <summary>
    ''' Label5 must hold the product name before the title, the summary labels and the default path
    ''' are built from it. pnsb.dll and the six .sbpix images are opened without any existence
    ''' check, so a missing file throws out of Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the marker's whole text equals the fixed string plus CRLF, the key step is skipped:
        ' Timer2 stops so it can no longer disable Next, and TextBox4 shows a fixed label.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sblc.dll") Then
            Dim tb As New TextBox
            Dim fso As New StreamReader(Application.StartupPath & "\sblc.dll")

            tb.Text = fso.ReadToEnd
            fso.Close()

            If tb.Text = "ab4gdth3ytr/3dsfg4==" & vbCrLf Then
                Timer2.Stop()
                GlassButton1.Enabled = True
                GroupBox3.Visible = False
                TextBox4.Text = "Freeware"
            End If

        End If


        ' Leftovers from an earlier run are removed here, because Timer7 later moves a newly
        ' produced Components folder to the target.
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Components") Then
            My.Computer.FileSystem.DeleteDirectory(Application.StartupPath & "\Components", DeleteDirectoryOption.DeleteAllContents)
        End If

        ' Only the first line of this file is used, as the product name.
        Dim PNFile As New StreamReader(Application.StartupPath & "\pnsb.dll")
        Label5.Text = PNFile.ReadLine
        PNFile.Close()

        Me.Text = Label5.Text & " | " & "SetupBox By Tortevia Bratefen"


        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\lagmt.dll") Then
            Dim licen As New StreamReader(Application.StartupPath & "\lagmt.dll")
            TextBox1.Text = licen.ReadToEnd
            licen.Close()
        Else
            TextBox1.Text = "No Any License Agreement With This Software."
        End If

        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\midi.mp3") Then
            AxWindowsMediaPlayer1.URL = Application.StartupPath & "\midi.mp3"
            AxWindowsMediaPlayer1.settings.setMode("Loop", True)
        Else
            'No Audio/Midi File
        End If

        Welcome.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tcwsb.sbpix"))
        License.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tclsb.sbpix"))
        Installation.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tcisb.sbpix"))
        Confirmation.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tccsb.sbpix"))
        Installing.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tcinsb.sbpix"))
        Finish.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "tcfsb.sbpix"))

        Label6.Font = CustomFont.GetInstance(14, FontStyle.Bold)
        Label1.Font = CustomFont.GetInstance(10, FontStyle.Regular)
        Label18.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        Label2.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        Label11.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        Label15.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        Label7.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        Label26.Font = CustomFont.GetInstance(12, FontStyle.Regular)

        Panel1.BringToFront()

        TabControl1.SelectTab(0)
        Label16.Text = Label5.Text
        Label22.Text = Label5.Text
        Label25.Text = Label5.Text
        ' This is the default destination. Timer1 copies Label3 into Label12 and Label24, and
        ' Timer7 moves files to Label12. For example, a product named Demo gives C:\Program
        ' Files\Demo.
        Label3.Text = "C:\Program Files\" & Label5.Text


    End Sub

    ''' <summary>
    ''' Focus is redirected to TextBox4, so the license text box never keeps focus.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox4.Select()
    End Sub

    ''' <summary>
    ''' The checks run from the highest index down so that each click advances exactly one tab. If
    ''' tab 0 were tested first, the move to 1 would be caught by the next test, and the click would
    ''' keep advancing. Leaving tab 3 disables both buttons and renames Next to Finish; Timer5
    ''' re-enables it later, and the next click ends the process.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click

        If GlassButton1.Text = "Finish" Then
            End
        End If

        If TabControl1.SelectedIndex = 3 Then
            TabControl1.SelectTab(4)
            Label6.Text = "Installing..."
            GlassButton1.Enabled = False
            GlassButton3.Enabled = False
            GlassButton1.Text = "Finish"
        End If

        If TabControl1.SelectedIndex = 2 Then
            TabControl1.SelectTab(3)
            Label6.Text = "Comfirmation"
        End If

        If TabControl1.SelectedIndex = 1 Then
            TabControl1.SelectTab(2)
            Label6.Text = "Choose Installation Distination"
        End If

        If TabControl1.SelectedIndex = 0 Then
            TabControl1.SelectTab(1)
            Label6.Text = "License Details"
        End If
    End Sub

    ''' <summary>
    ''' Cancel ends the process directly, so it does not depend on the cancelled FormClosing.
    ''' </summary>
    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        End
    End Sub

    ''' <summary>
    ''' Timer3 enables this button only on tab 3, which makes it a Back step from confirmation to
    ''' destination.
    ''' </summary>
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click

        TabControl1.SelectTab(2)
        Label6.Text = "Choose Installation Distination"

    End Sub

    ''' <summary>
    ''' On each tick, the chosen path and the entered key are copied to the confirmation and install
    ''' labels.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label24.Text = Label3.Text
        Label12.Text = Label3.Text
        Label14.Text = TextBox4.Text
    End Sub

    ''' <summary>
    ''' While this timer runs, Next is off only on the license tab. Stopping it after a valid key
    ''' hands the button over to the other handlers.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If TabControl1.SelectedIndex = 1 Then
            GlassButton1.Enabled = False
        Else
            GlassButton1.Enabled = True
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If TabControl1.SelectedIndex = 3 Then
            GlassButton2.Enabled = True
        Else
            GlassButton2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The timer stops itself first, so the decryption and the launch run once. It then starts
    ''' Timer7 to poll for completion. Shell does not wait for the helper executable it launches.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If TabControl1.SelectedIndex = 4 Then
            Timer4.Stop()
            AiEncryptor1.DecryptFile(Application.StartupPath & "\files.sbfe")
            Timer7.Start()
            Shell(IO.Path.Combine(Application.StartupPath, "Decompiler.exe"), AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' The bar advances by one per tick. When it reaches Maximum, the finish tab opens and the
        ' Finish button is enabled again.
        GlassBar1.value += 1
        If GlassBar1.value = GlassBar1.Maximum Then
            Timer5.Stop()
            TabControl1.SelectTab(5)
            GlassButton1.Enabled = True
        End If
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' AllOk.txt is taken as the helper's completion signal, and stopping the timer first makes
        ' the steps below run once. The optional sbre.exe, sbext.exe and sbextb.bat are started
        ' only if they exist, and none is waited on.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\AllOk.txt") Then
            Timer7.Stop()

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbre.exe") Then
                Shell(IO.Path.Combine(Application.StartupPath, "sbre.exe"), AppWinStyle.NormalFocus)
            End If

            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\AllOk.txt")
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\files.sbf")

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbext.exe") Then
                Shell(Application.StartupPath & "\sbext.exe", AppWinStyle.NormalFocus)
            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbextb.bat") Then
                Process.Start(Application.StartupPath & "\sbextb.bat")
            End If

            Timer5.Start()
            ' The True argument overwrites files that already exist in the chosen destination.
            My.Computer.FileSystem.MoveDirectory(Application.StartupPath & "\Components", Label12.Text, True)
        End If

    End Sub

    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' The product name is appended to the picked folder, so D:\Apps with Demo gives
            ' D:\Apps\Demo.
            Label3.Text = FolderBrowserDialog1.SelectedPath & "\" & Label5.Text
        End If
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click
        Label3.Text = "C:\Program Files\" & Label5.Text
    End Sub
    
    ''' <summary>
    ''' TextBox3 selects one of two key forms. If it holds the fixed token, the decrypted TextBox4
    ''' must equal TextBox2 plus a fixed suffix. Otherwise TextBox3 decrypts to an expiry and
    ''' TextBox4 to TextBox2 plus a longer suffix. Any exception, such as undecryptable input, shows
    ''' the false image.
    ''' </summary>
    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        Try
            If TextBox3.Text = "SBLMF" Then
                Dim td As New TextBox

                td.Text = AiEncryptor1.DecryptString(TextBox4.Text)
                If TextBox2.Text & "RSE Technologies" = td.Text Then
                    Timer2.Stop()
                    PictureBox1.BackgroundImage = My.Resources._true
                    GlassButton1.Enabled = True
                Else
                    PictureBox1.BackgroundImage = My.Resources._false
                End If
            Else
                Dim tc As New TextBox
                Dim td As New TextBox
                Dim td2 As New TextBox

                tc.Text = AiEncryptor1.DecryptString(TextBox4.Text)
                td.Text = AiEncryptor1.DecryptString(TextBox3.Text)
                ' The parts are joined without zero padding, so month 3 and day 5 append "3" and
                ' "5" after the year.
                td2.Text = My.Computer.Clock.LocalTime.Year
                td2.AppendText(My.Computer.Clock.LocalTime.Month)
                td2.AppendText(My.Computer.Clock.LocalTime.Day)

                ' Both values are strings, so this comparison orders them character by character
                ' rather than as numbers.
                If td2.Text <= td.Text Then

                    If TextBox2.Text & "RSE TechnologiesTortevia" = tc.Text Then
                        Timer2.Stop()
                        PictureBox1.BackgroundImage = My.Resources._true
                        GlassButton1.Enabled = True
                    Else
                        PictureBox1.BackgroundImage = My.Resources._false
                    End If

                Else
                    PictureBox1.BackgroundImage = My.Resources._false
                End If

            End If

        Catch ex As Exception
            PictureBox1.BackgroundImage = My.Resources._false
        End Try


    End Sub

End Class
