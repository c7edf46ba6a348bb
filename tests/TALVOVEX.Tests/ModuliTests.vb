''' <summary>
''' Checks that StoreIdCodeinGuid turns a code into a 36-character GUID string that repeats for the
''' same code and differs for another code.
''' </summary>
Public Class ModuliTests
    <Fact>
    Public Sub StoreIdCodeinGuid_StessoCodiceStessoIdentificativo()
        Dim primo As String = Moduli.StoreIdCodeinGuid("ROSSI01")
        Assert.Equal(36, primo.Length)
        Assert.True(Guid.TryParse(primo, Nothing))
        Assert.Equal(primo, Moduli.StoreIdCodeinGuid("ROSSI01"))
        Assert.NotEqual(primo, Moduli.StoreIdCodeinGuid("ROSSI02"))
    End Sub
End Class
