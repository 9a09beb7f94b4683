Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reversible encryption of the settings kept in the config file. The cipher bytes are written as
''' BitConverter.ToString gives them ("4F-A1-..."), which is how FrmConfiguration tells an encrypted
''' value from plain text.
''' </summary>
Public Class Encrypt

    Private Shared ReadOnly Salt As Byte() = Encoding.ASCII.GetBytes("VirtualDeskSettings")

    Private Function CreateAlgorithm() As SymmetricAlgorithm
        Dim lAlgorithm As SymmetricAlgorithm = Aes.Create()
        Dim lKey As New Rfc2898DeriveBytes("Virtual Desk", Salt, 1000)
        lAlgorithm.Key = lKey.GetBytes(32)
        lAlgorithm.IV = lKey.GetBytes(16)
        Return lAlgorithm
    End Function

    Public Function encryption(ByVal PlainText As String) As String
        Dim lBytes As Byte() = Encoding.UTF8.GetBytes(PlainText)
        Using lAlgorithm As SymmetricAlgorithm = CreateAlgorithm()
            Return BitConverter.ToString(lAlgorithm.CreateEncryptor().TransformFinalBlock(lBytes, 0, lBytes.Length))
        End Using
    End Function

    Public Function decryption(ByVal CipherText As String) As String
        Dim lParts As String() = CipherText.Split("-"c)
        Dim lBytes(lParts.Length - 1) As Byte
        For i As Integer = 0 To lParts.Length - 1
            lBytes(i) = Convert.ToByte(lParts(i), 16)
        Next
        Using lAlgorithm As SymmetricAlgorithm = CreateAlgorithm()
            Return Encoding.UTF8.GetString(lAlgorithm.CreateDecryptor().TransformFinalBlock(lBytes, 0, lBytes.Length))
        End Using
    End Function

End Class
