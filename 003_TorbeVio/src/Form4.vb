''' <summary>
''' About SetupBox. Its OK button closes it through its DialogResult.
''' </summary>
Public Class Form4

End Class
