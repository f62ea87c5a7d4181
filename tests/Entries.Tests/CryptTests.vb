Public Class CryptTests
    ' The connection string is kept in Entries.exe.config encrypted with Crypt; it must come back as it went in.
    <Fact>
    Public Sub Crypt_round_trips_a_connection_string()
        Dim crypto As New Entries.Crypt
        Dim plain As String = "server=localhost;user id=entries;Password=entries;persist security info=True;database=entries"
        Dim hidden As String = crypto.Encrypt(plain)
        Assert.NotEqual(plain, hidden)
        Assert.Equal(plain, crypto.Decrypt(hidden))
    End Sub
End Class
