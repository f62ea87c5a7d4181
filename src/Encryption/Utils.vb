Imports System.Text
Imports System.Security.Cryptography
Namespace Encryption
''' <summary>
''' Provide Utillity Methods for Encryption
''' </summary>
Friend Class Utils

    ''' <summary>
    ''' Gibt eine Hex-codierte Version vom Byte-Array 'ba' zurück
    ''' </summary>
    ''' <param name="ba">Zu codierendes Byte-Array</param>
    Friend Shared Function ToHex(ByVal ba() As Byte) As String
        If ba Is Nothing OrElse ba.Length = 0 Then
            Return ""
        End If
        Dim sb As New StringBuilder
        For Each b As Byte In ba
            sb.Append(String.Format("{0:X2}", b))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Decodiert den in 'hexEncoded' enthaltenen Hex-String in ein Byte-Array
    ''' </summary>
    ''' <param name="hexEncoded">Hex-codierter String</param>
    Friend Shared Function FromHex(ByVal hexEncoded As String) As Byte()
        If hexEncoded Is Nothing OrElse hexEncoded.Length = 0 Then
            Return Nothing
        End If

        Try
            '2 Hex-Ziffern entsprechen einem Byte
            Dim byteCount As Integer = Convert.ToInt32(hexEncoded.Length / 2)
            Dim ba(byteCount - 1) As Byte

            For i As Integer = 0 To byteCount - 1
                ba(i) = Convert.ToByte(hexEncoded.Substring(i * 2, 2), 16)
            Next

            Return ba
        Catch ex As Exception
            Throw New FormatException("The provided string does not appear to be Hex encoded:" _
                & Environment.NewLine & hexEncoded & Environment.NewLine, ex)
        End Try
    End Function
End Class

End Namespace
