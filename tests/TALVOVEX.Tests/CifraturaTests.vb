''' <summary>
''' Checks that ModuloAlternativo.Encrypt, given a 16-byte ASCII key, changes the data after its
''' first 16 output bytes, and that Decrypt with the same key returns the original bytes.
''' </summary>
Public Class CifraturaTests
    <Fact>
    Public Sub EncryptDecrypt_RestituisconoIDatiOriginali()
        Dim chiave As Byte() = System.Text.Encoding.ASCII.GetBytes("0123456789ABCDEF")
        Dim dati As Byte() = System.Text.Encoding.UTF8.GetBytes("Fascicolo aziendale")
        Dim cifrati As Byte() = ModuloAlternativo.Encrypt(chiave, dati)
        Assert.NotEqual(dati, cifrati.Skip(16).ToArray())
        Assert.Equal(dati, ModuloAlternativo.Decrypt(chiave, cifrati))
    End Sub
End Class
