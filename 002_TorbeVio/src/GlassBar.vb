''' <summary>
''' The install bar. Its filled part is value over Maximum of its width, and it repaints whenever
''' value changes.
''' </summary>
Public Class GlassBar
    Inherits Control

    Private barValue As Integer

    Public Property Maximum As Integer = 100

    Public Property value As Integer
        Get
            Return barValue
        End Get
        Set(ByVal newValue As Integer)
            barValue = newValue
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.FillRectangle(Brushes.Lime, 0, 0, CInt(Width * barValue / Maximum), Height)
    End Sub
End Class
