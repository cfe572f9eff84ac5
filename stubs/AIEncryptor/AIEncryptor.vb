' Stand-in for AcceleratedIdeas.AIEncryptor, a third party's component that no registry serves.
' It does real encryption: AES in CBC mode, its key derived from PassPhrase and SaltValue with
' HashType's hash over PassPhraseStrength rounds, and InitVector as the IV.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Public Class AIEncryptor
    Inherits Component

    Public Enum AIHashTypes
        HashSHA512
    End Enum

    Public Property FileEncryptExtension As String
    Public Property FileDecryptExtension As String
    Public Property HashType As AIHashTypes
    Public Property InitVector As String
    Public Property PassPhrase As String
    Public Property PassPhraseStrength As Integer
    Public Property SaltValue As String

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Sub EncryptFile(ByVal path As String)
        File.WriteAllBytes(IO.Path.ChangeExtension(path, FileEncryptExtension), Transform(File.ReadAllBytes(path), True))
    End Sub

    Public Sub DecryptFile(ByVal path As String)
        File.WriteAllBytes(IO.Path.ChangeExtension(path, FileDecryptExtension), Transform(File.ReadAllBytes(path), False))
    End Sub

    Public Function DecryptString(ByVal text As String) As String
        Return Encoding.UTF8.GetString(Transform(Convert.FromBase64String(text), False))
    End Function

    Private Function Transform(ByVal data As Byte(), ByVal encrypt As Boolean) As Byte()
        ' The hash's name is the enum member's name less its "Hash" prefix: HashSHA512 is SHA512.
        Dim hashName As String = HashType.ToString().Substring(4)
        Dim keyBytes As Byte() = New PasswordDeriveBytes(PassPhrase, Encoding.ASCII.GetBytes(SaltValue), hashName, PassPhraseStrength).GetBytes(32)
        Using aes As Aes = Aes.Create()
            aes.Mode = CipherMode.CBC
            Dim crypto As ICryptoTransform
            If encrypt Then
                crypto = aes.CreateEncryptor(keyBytes, Encoding.ASCII.GetBytes(InitVector))
            Else
                crypto = aes.CreateDecryptor(keyBytes, Encoding.ASCII.GetBytes(InitVector))
            End If
            Return crypto.TransformFinalBlock(data, 0, data.Length)
        End Using
    End Function
End Class
