''' <summary>
''' The font of the wizard's headings. No font file ships, so it is made from the family that the
''' designer gives those labels, at the size and style asked.
''' </summary>
Public Class CustomFont
    Public Shared Function GetInstance(ByVal size As Single, ByVal style As FontStyle) As Font
        Return New Font("Arial", size, style)
    End Function
End Class
