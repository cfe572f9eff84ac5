''' <summary>
''' The preview of an example background. PictureBox2 stands where the install bar goes, and only
''' the Installing preview shows it.
''' </summary>
Public Class Form2

End Class
