''' <summary>
''' Encrypts and decrypts the licence text (company^workstations^runs^date) and workstation values.
''' The same input always gives the same output, as the stored values are compared encrypted.
''' </summary>
Public Class TripleDES

    Private ReadOnly oProvider As New Security.Cryptography.TripleDESCryptoServiceProvider

    Public Sub New()
        Dim oHash As New Security.Cryptography.MD5CryptoServiceProvider
        oProvider.Key = oHash.ComputeHash(Text.Encoding.Unicode.GetBytes("JobBooks101 licence"))
        oProvider.IV = New Byte(7) {}
    End Sub

    Public Function Encrypt(ByVal sPlainText As String) As String
        Dim bytInput() As Byte = Text.Encoding.Unicode.GetBytes(sPlainText)
        Return Convert.ToBase64String(oProvider.CreateEncryptor.TransformFinalBlock(bytInput, 0, bytInput.Length))
    End Function

    Public Function Decrypt(ByVal sEncryptedText As String) As String
        Try
            Dim bytInput() As Byte = Convert.FromBase64String(sEncryptedText)
            Return Text.Encoding.Unicode.GetString(oProvider.CreateDecryptor.TransformFinalBlock(bytInput, 0, bytInput.Length))
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

End Class
