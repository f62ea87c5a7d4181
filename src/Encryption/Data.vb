Imports System.Text
Namespace Encryption
    ''' <summary>
    ''' Bytes to encrypt or decrypt, or a key, given and read back as text (UTF-8) or as hex.
    ''' </summary>
    Public Class Data
        Friend Bytes() As Byte

        Public Sub New()
        End Sub

        Public Sub New(ByVal mtext As String)
            Text = mtext
        End Sub

        Friend Sub New(ByVal mbytes() As Byte)
            Bytes = mbytes
        End Sub

        Public Property Text As String
            Get
                Return If(Bytes Is Nothing, "", Encoding.UTF8.GetString(Bytes))
            End Get
            Set(ByVal value As String)
                Bytes = Encoding.UTF8.GetBytes(value)
            End Set
        End Property

        Public Property Hex As String
            Get
                Return Utils.ToHex(Bytes)
            End Get
            Set(ByVal value As String)
                Bytes = Utils.FromHex(value)
            End Set
        End Property

        Public Function ToHex() As String
            Return Hex
        End Function
    End Class
End Namespace
