Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Globalization
''' <summary>
''' Encrypts and decrypts ASCII strings with DES in the provider's default mode and padding, using
''' one fixed eight-byte key and vector per instance, so Decrypt only reverses output made by
''' Encrypt with the same pair.
''' </summary>
Public Class Crypt
    Private TheKey() As Byte = {&H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8}
    Private Vector() As Byte = {&H8, &H7, &H6, &H5, &H4, &H3, &H2, &H1}

    ''' <summary>
    ''' Returns uppercase hex with two characters per cipher byte, or "" for empty input or a
    ''' CryptographicException; for example a 5-character message pads to one 8-byte block and gives
    ''' 16 hex characters.
    ''' </summary>
    Public Function Encrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim mstream As New MemoryStream()

        If (message = "") Then
            Return ""
        End If

        Dim input() As Byte = Encoding.ASCII.GetBytes(message)

        Dim output() As Byte
        Try
            Dim cstream As New CryptoStream(mstream, des.CreateEncryptor(TheKey, Vector), CryptoStreamMode.Write)

            cstream.Write(input, 0, input.Length)
            ' The padded last block is written only here, so reading mstream before this would
            ' lose it.
            cstream.FlushFinalBlock()
            output = mstream.ToArray()
            mstream.Close()
            cstream.Close()
        Catch e As CryptographicException
            Return ""
        End Try

        Return System.BitConverter.ToString(output).Replace("-", "")
    End Function

    Public Function Decrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim mstream As New MemoryStream()
        If (message = "") Then
            Return ""
        End If

        ' Each pair of hex characters becomes one byte; an odd trailing character is dropped by
        ' integer division (length 17 gives 8 bytes), and any non-hex pair returns "".
        Dim input(message.Length \ 2 - 1) As Byte
        Try
            For x As Integer = 0 To input.Length - 1
                input(x) = Byte.Parse(message.Substring(x * 2, 2), NumberStyles.HexNumber)
            Next
        Catch e As FormatException
            Return ""
        End Try

        Dim output() As Byte
        Try
            Dim cstream As New CryptoStream(mstream, des.CreateDecryptor(TheKey, Vector), CryptoStreamMode.Write)

            cstream.Write(input, 0, input.Length)
            ' Input whose length is not a whole number of blocks, or whose padding does not check,
            ' fails here and returns "".
            cstream.FlushFinalBlock()
            output = mstream.ToArray()
            mstream.Close()
            cstream.Close()
        Catch e As CryptographicException
            Return ""
        End Try

        Return System.Text.Encoding.ASCII.GetString(output)
    End Function
End Class
