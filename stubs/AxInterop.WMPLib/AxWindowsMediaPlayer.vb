' Stand-in for Windows Media Player's control (a device): it keeps the address and settings it is
' given and plays nothing.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Public Property OcxState As AxHost.State
    Public Property URL As String
    Public ReadOnly Property settings As New WMPLib.WMPSettings

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
