Imports System.IO
Imports System.Security.Cryptography
Namespace Encryption
    ''' <summary>
    ''' Symmetric encryption with one of the System.Security.Cryptography providers. The key is the
    ''' SHA-256 hash of the key data cut to the provider's key size. With the default initialization
    ''' vector the same text and key always give the same bytes (the registration codes rely on it);
    ''' without it a random vector is written ahead of the encrypted bytes.
    ''' </summary>
    Public Class Symmetric
        Public Enum Provider
            DES
            RC2
            Rijndael
            TripleDES
        End Enum

        Private ReadOnly mprovider As Provider
        Private ReadOnly museDefaultInitializationVector As Boolean

        Public Sub New(ByVal provider As Provider, ByVal useDefaultInitializationVector As Boolean)
            mprovider = provider
            museDefaultInitializationVector = useDefaultInitializationVector
        End Sub

        Private Function create_algorithm(ByVal key As Data) As SymmetricAlgorithm
            Dim malgorithm = SymmetricAlgorithm.Create(mprovider.ToString())
            Dim mhash = SHA256.Create().ComputeHash(key.Bytes)
            malgorithm.Key = mhash.Take(malgorithm.KeySize \ 8).ToArray()
            malgorithm.IV = New Byte(malgorithm.BlockSize \ 8 - 1) {}
            Return malgorithm
        End Function

        Public Function Encrypt(ByVal data As Data, ByVal key As Data) As Data
            Using malgorithm = create_algorithm(key), mstream As New MemoryStream
                If Not museDefaultInitializationVector Then malgorithm.GenerateIV() : mstream.Write(malgorithm.IV, 0, malgorithm.IV.Length)
                Using mcrypto As New CryptoStream(mstream, malgorithm.CreateEncryptor(), CryptoStreamMode.Write)
                    mcrypto.Write(data.Bytes, 0, data.Bytes.Length)
                End Using
                Return New Data(mstream.ToArray())
            End Using
        End Function

        Public Function Decrypt(ByVal encryptedData As Data, ByVal key As Data) As Data
            Using malgorithm = create_algorithm(key)
                Dim mstart = 0
                If Not museDefaultInitializationVector Then mstart = malgorithm.IV.Length : malgorithm.IV = encryptedData.Bytes.Take(mstart).ToArray()
                Return New Data(malgorithm.CreateDecryptor().TransformFinalBlock(encryptedData.Bytes, mstart, encryptedData.Bytes.Length - mstart))
            End Using
        End Function
    End Class
End Namespace
