' Stand-in for sb.exe: every package carries it, and nothing in this code starts it, so it does nothing.
Module sb
    Sub Main()
    End Sub
End Module
