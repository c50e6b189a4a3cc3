Imports System.Security.Cryptography
Imports System.Text

Namespace Crypto

    ''' <summary>
    ''' Symmetric string cipher behind the licence, trial and activation checks. The key is derived
    ''' from the pass phrase and salt with the named hash (SHA1 when the name is not a known hash)
    ''' over the given number of iterations; the text is AES (Rijndael, CBC) encrypted with the
    ''' init vector's first 16 bytes and written as Base64.
    ''' </summary>
    Public Class Cipher

        Public Shared Function Encrypt(ByVal plainText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
            Using aes As SymmetricAlgorithm = Create(passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)
                Dim data As Byte() = Encoding.UTF8.GetBytes(plainText)
                Return Convert.ToBase64String(aes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
            End Using
        End Function

        ''' <summary>
        ''' Throws when the text is not Base64 or was not made with the same arguments.
        ''' </summary>
        Public Shared Function Decrypt(ByVal cipherText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
            Using aes As SymmetricAlgorithm = Create(passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)
                Dim data As Byte() = Convert.FromBase64String(cipherText)
                Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(data, 0, data.Length))
            End Using
        End Function

        Private Shared Function Create(ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As SymmetricAlgorithm
            If CryptoConfig.CreateFromName(hashAlgorithm) Is Nothing Then hashAlgorithm = "SHA1"
            Dim password As New PasswordDeriveBytes(passPhrase, Encoding.UTF8.GetBytes(saltValue), hashAlgorithm, passwordIterations)
            Dim iv As Byte() = Encoding.UTF8.GetBytes(initVector)
            Array.Resize(iv, 16)
            Dim aes As New RijndaelManaged()
            aes.Mode = CipherMode.CBC
            aes.Key = password.GetBytes(keySize \ 8)
            aes.IV = iv
            Return aes
        End Function

    End Class

End Namespace
