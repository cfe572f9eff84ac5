Imports System.IO

''' <summary>
''' Update: downloads the notice whose address sbupdate.dll holds to sbupdate.txt, and compares its
''' first line with the running version that Form1's Label6 shows.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim address As New StreamReader(Application.StartupPath + "\sbupdate.dll")
            Dim url As String = address.ReadLine
            address.Close()
            My.Computer.Network.DownloadFile(url, Application.StartupPath + "\sbupdate.txt", "", "", False, 100000, True)
            Dim notice As New StreamReader(Application.StartupPath + "\sbupdate.txt")
            Dim version As String = notice.ReadLine
            notice.Close()
            If version = Form1.Label6.Text Then
                Label1.Text = "SetupBox " + version + " is up to date."
            Else
                Label1.Text = "SetupBox " + version + " is out."
            End If
        Catch ex As Exception
            Dim txtbox As New TextBox
            txtbox.Multiline = True
            Dim reader As New StreamReader(Application.StartupPath + "\CrashBox.dll")
            txtbox.Text = reader.ReadToEnd
            reader.Close()
            reader.Dispose()
            txtbox.AppendText(vbNewLine + My.Computer.Clock.LocalTime + " - Update - sbm - " + ErrorToString() + " ")
            Dim writer As New StreamWriter(Application.StartupPath + "\CrashBox.dll")
            writer.WriteLine(txtbox.Text)
            writer.Close()
            MsgBox("Internal Compiler Error!", MsgBoxStyle.Critical, "Setupbox")
        End Try
    End Sub
End Class
