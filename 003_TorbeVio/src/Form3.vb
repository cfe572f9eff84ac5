Imports System.Runtime.InteropServices

''' <summary>
''' About SetupBox on a desktop with composition: the glass frame is extended over the whole
''' window, whose black background then shows as glass.
''' </summary>
Public Class Form3

    <StructLayout(LayoutKind.Sequential)> _
    Private Structure MARGINS
        Public Left, Right, Top, Bottom As Integer
    End Structure

    Private Declare Function DwmExtendFrameIntoClientArea Lib "dwmapi.dll" (ByVal hWnd As IntPtr, ByRef margins As MARGINS) As Integer

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Margins of -1 make the whole window glass.
        Dim margins As New MARGINS With {.Left = -1, .Right = -1, .Top = -1, .Bottom = -1}
        DwmExtendFrameIntoClientArea(Me.Handle, margins)
    End Sub
End Class
