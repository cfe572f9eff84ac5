Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Started by the maker's Build: packs the Components folder beside it, subfolders included, into
''' files.sbf, and only then writes AllOK.txt, the marker that the maker's Timer1 polls.
''' </summary>
Module Compiler
    Sub Main()
        Dim startupPath As String = AppDomain.CurrentDomain.BaseDirectory
        ZipFile.CreateFromDirectory(Path.Combine(startupPath, "Components"), Path.Combine(startupPath, "files.sbf"))
        File.WriteAllText(Path.Combine(startupPath, "AllOK.txt"), "")
    End Sub
End Module
