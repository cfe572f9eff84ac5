''' <summary>
''' The wizard's buttons. The designer sets only Button's own members on them.
''' </summary>
Public Class GlassButton
    Inherits Button
End Class
