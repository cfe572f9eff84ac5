' Stand-in for Windows Media Player's type library (a device): the player's settings, which keep
' the modes they are given and play nothing.
Public Class WMPSettings
    Private ReadOnly modes As New Collections.Generic.Dictionary(Of String, Boolean)

    Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
        modes(mode) = value
    End Sub
End Class
