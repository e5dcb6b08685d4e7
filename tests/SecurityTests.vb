Imports JalbeNia.Business.Utilities.Security.Encryption

Public Class SecurityTests

    <Fact>
    Public Sub Rijndael_RoundTrip_WithGeneratedKeyAndVector()
        Dim rj As New Rijndael
        rj.SecretKey = Rijndael.generate_NewSecretKey()
        rj.Vector = Rijndael.generate_NewVector()
        Dim crypt As String = rj.EncryptToString("Hello")
        Assert.NotEqual("Hello", crypt)
        Assert.Equal("Hello", rj.DecryptFromString(crypt))
    End Sub

End Class
