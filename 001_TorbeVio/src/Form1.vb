' Checks at startup that eleven companion files sit next to the executable, then runs a progress
' bar on random steps before starting sbm.exe. Form1_Load checks the files one after another. The
' first missing file stops Timer1, appends a timestamped line naming it to the CrashBox.dll log,
' shows the crash message and ends the process, so later checks never run. Any exception during
' the checks takes the Catch path, which logs the launcher's own name instead. Timer1_Tick
' advances ProgressBar1 and, once the bar is full, starts sbm.exe and ends.
Imports System.IO
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'Initalize TextBox
            Dim textbox As New TextBox
            textbox.Multiline = True

            ' Each check has an empty Then branch, so only the Else branch, taken when the file is
            ' missing, does anything.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\AIEncryptor.dll") Then
            Else

                ' Stopping the timer before the modal MsgBox keeps Timer1_Tick from running while
                ' the box is open, where it could fill the bar and launch sbm.exe before End is
                ' reached.
                Timer1.Stop()

                ' StreamReader needs CrashBox.dll to exist. If the log is missing, this throws and
                ' control jumps to the Catch block, whose own read fails the same way, so no entry
                ' is recorded at all.
                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                ' Each entry is prefixed with a newline, and WriteLine adds another newline at the
                ' end. With a log holding "A" plus CRLF, the result is "A", a blank line, then
                ' "<time> - AIEncryptor.DLL ", so entries after the first end up separated by
                ' blank lines.
                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - AIEncryptor.DLL ")

                ' A StreamWriter opened on a bare path overwrites the file, which is why the old
                ' content is read into the buffer first and written back in full.
                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                ' End terminates the process at once without closing forms normally, so nothing
                ' after this runs.
                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbupdate.dll") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - sbupdate.dll ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbre.dat") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - sbre.dat ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\AxInterop.WMPLib.dll") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - AxInterop.WMPLib.dll ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Compiler.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - Compiler.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Decompiler.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - Decompiler.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\engine.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - engine.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Interop.WMPLib.dll") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - Interop.WMPLib.dll ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sb.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - sb.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\SetupBox License Manager.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - SetupBox License Manager.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If

            ' sbm.exe is also the program Timer1_Tick launches, so passing this check means the
            ' launch target existed at load time.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\sbm.exe") Then
            Else

                Timer1.Stop()

                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - sbm.exe ")

                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()

                MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
                End

            End If
            
        Catch ex As Exception

            ' Any error during the checks is logged under the launcher's own name instead of a
            ' component's name. If the log itself can't be read or written, the crash box still
            ' shows.
            Timer1.Stop()

            ' The Try block's buffer is out of scope here, so a fresh one is made.
            Dim textbox As New TextBox
            textbox.Multiline = True

            ' The inner Try with an empty Catch swallows any I/O error, such as a missing or
            ' locked CrashBox.dll, so a logging failure can't keep the message box from showing.
            Try
                Dim dump1 As New StreamReader(Application.StartupPath & "\CrashBox.dll")
                textbox.Text = dump1.ReadToEnd()
                dump1.Close()
                dump1.Dispose()

                ' The launcher's own name marks the entry, which is how an unexpected exception is
                ' told apart from a missing file in the log.
                textbox.AppendText(vbNewLine & My.Computer.Clock.LocalTime & " - SetupBox Launcher.exe ")

                'Dump crash into file
                Dim sw As New StreamWriter(Application.StartupPath & "\CrashBox.dll")
                sw.WriteLine(textbox.Text)
                sw.Close()
            Catch
            End Try

            ' The text is identical to the missing-file message, so only the log line shows which
            ' check failed.
            MsgBox("SetupBox Crashed!!" & vbNewLine & "REINSTALL Application May FIX This PROBLEM!", MsgBoxStyle.Critical, "Setupbox")
            End

        End Try

    End Sub

    ''' <summary>
    ''' Each tick picks a fresh random interval and step, so both the pace and the size of the bar's
    ''' advances vary.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim random As New Random
        ' Random.Next excludes its upper bound, so the next tick comes after 1 to 699 ms.
        Timer1.Interval = random.Next(1, 700)
        ' For the rest of the handler, a failing statement is skipped. If a step would push Value
        ' past Maximum, the assignment throws and is skipped, leaving Value unchanged. With a
        ' Maximum of 100, Value 95 and a step of 8, the value 103 is rejected and the bar stays at
        ' 95 until a step of exactly 5 arrives.
        On Error Resume Next
        ' Because overshoots are rejected, Value never exceeds Maximum, and this branch is reached
        ' only after a step lands exactly on Maximum.
        If ProgressBar1.Value >= ProgressBar1.Maximum Then
            ' Shell starts sbm.exe as a separate process. If it fails, for example because the
            ' file was removed after load, the error is skipped and End still runs, so the
            ' launcher simply exits.
            Shell(IO.Path.Combine(Application.StartupPath, "sbm.exe"), vbNormalFocus)
            End
        Else
            ' Random.Next(1, 10) gives a step of 1 to 9.
            ProgressBar1.Value += random.Next(1, 10)
        End If
    End Sub

End Class
