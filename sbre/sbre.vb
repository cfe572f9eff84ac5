Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' The registry helper, run by the engine as sbre.exe: imports Test.reg from its own folder. A
''' [HKEY_CURRENT_USER\...] or [HKEY_LOCAL_MACHINE\...] line opens (creates) a key, and each
''' "name"="value" line under it sets a string value in that key.
''' </summary>
Module sbre
    Sub Main()
        Dim key As RegistryKey = Nothing
        For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test.reg"))
            line = line.Trim()
            If line.StartsWith("[HKEY_CURRENT_USER\") Then
                key = Registry.CurrentUser.CreateSubKey(line.Substring(19, line.Length - 20))
            ElseIf line.StartsWith("[HKEY_LOCAL_MACHINE\") Then
                key = Registry.LocalMachine.CreateSubKey(line.Substring(20, line.Length - 21))
            ElseIf line.StartsWith("""") AndAlso key IsNot Nothing Then
                Dim parts As String() = line.Split(New String() {"""="""}, 2, StringSplitOptions.None)
                key.SetValue(parts(0).Substring(1), parts(1).Substring(0, parts(1).Length - 1))
            End If
        Next
    End Sub
End Module
