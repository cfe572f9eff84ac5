''' <summary>
''' The maker's buttons. The designer sets only Button's own members on them.
''' </summary>
Public Class GraphicsButton
    Inherits Button
End Class
