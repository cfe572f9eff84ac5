Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Started by the engine once files.sbf is decrypted: unpacks it into the Components folder beside
''' it, then writes AllOk.txt, the marker that the engine's Timer7 polls.
''' </summary>
Module Decompiler
    Sub Main()
        Dim startupPath As String = AppDomain.CurrentDomain.BaseDirectory
        ZipFile.ExtractToDirectory(Path.Combine(startupPath, "files.sbf"), Path.Combine(startupPath, "Components"))
        File.WriteAllText(Path.Combine(startupPath, "AllOk.txt"), "")
    End Sub
End Module
