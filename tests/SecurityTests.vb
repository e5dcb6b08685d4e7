Imports System.IO
Imports JalbeNia.Business.Utilities.Security.Encryption
Imports JalbeNia.Business.Utilities.Security.Utility

Public Class SecurityTests

    <Fact>
    Public Sub Rijndael_RoundTrip_WithGeneratedKeyAndVector()
        Dim rj As New Rijndael
        rj.SecretKey = Rijndael.generate_NewSecretKey()
        rj.Vector = Rijndael.generate_NewVector()
        Dim crypt As String = rj.EncryptToString("Hello")
        Assert.NotEqual("Hello", crypt)
        Assert.Equal("Hello", rj.DecryptFromString(crypt))
        Assert.Equal("Città più bella", rj.DecryptFromString(rj.EncryptToString("Città più bella")))
    End Sub

    <Fact>
    Public Sub HexString_RoundTrip()
        Dim hs As New HexString
        Assert.Equal("48656C6C6F", hs.Encrypt("Hello"))
        Assert.Equal("Hello", hs.Decrypt("48656C6C6F"))
        Assert.Equal("Città più bella", hs.Decrypt(hs.Encrypt("Città più bella")))
    End Sub

    <Fact>
    Public Sub RandomPassword_IsTenCharactersOfCharsetAll()
        Dim cs As New CharSets
        cs.Charset = cs.Charset_All
        Dim pwd As String = cs.RandomPassword
        Assert.Equal(10, pwd.Length)
        Assert.All(pwd.ToCharArray, Sub(c) Assert.Contains(c.ToString, cs.Charset_All))
    End Sub

    <Fact>
    Public Sub QueryString_ThreeParameters_DecryptListAndByName()
        Dim str As String = New QueryString().Encrypt(New ArrayList From {"par1", "par2", "par3"}, New ArrayList From {"value1", "value2", "value3"})
        Dim qs As New QueryString
        Dim keys As New ArrayList, values As New ArrayList
        qs.Decrypt(str, keys, values)
        Assert.Equal({"par1", "par2", "par3"}, keys.ToArray)
        Assert.Equal({"value1", "value2", "value3"}, values.ToArray)
        Assert.Equal("value3", qs.Decrypt(str, "par3"))
    End Sub

    <Fact>
    Public Sub GeneratedKeyAndVector_Are32Characters()
        Assert.Equal(32, Rijndael.generate_NewSecretKey().Length)
        Assert.Equal(32, Rijndael.generate_NewVector().Length)
    End Sub

    <Fact>
    Public Sub RC2_RoundTrip_TextAndBytes()
        Dim rc As New RC2(RC2.generate_NewSecretKey(), RC2.generate_NewVector())
        Assert.Equal("Hello", rc.DecryptFromString(rc.EncryptToString("Hello")))
        Assert.Equal("Hello", rc.Decrypt(rc.Encrypt("Hello")))
        Assert.Equal("Città più bella", rc.Decrypt(rc.Encrypt("Città più bella")))
    End Sub

    <Fact>
    Public Sub Hex_BytesToTextAndBack()
        Dim hx As New Hex
        Assert.Equal("48FF", hx.Encrypt(New Byte() {72, 255}))
        Assert.Equal(New Byte() {72, 255}, hx.Decrypt("48FF"))
    End Sub

    <Theory>
    <InlineData(Alghoritm.Rijndael)>
    <InlineData(Alghoritm.HexString)>
    Public Sub QueryString_OtherAlgorithms_RoundTrip(alg As Alghoritm)
        Dim qs As New QueryString With {.Algorithm = alg}
        Assert.Equal("value2", qs.Decrypt(qs.Encrypt("par1", "value1", "par2", "value2"), "par2"))
    End Sub

    <Fact>
    Public Sub QueryString_Shrink_LeavesPairsUnwrapped()
        Dim qs As New QueryString With {.Shrink = True}
        Dim str As String = qs.Encrypt("par1", "value1", "par2", "value2")
        Assert.Matches("^x=[0-9A-F]+=[0-9A-F]+/[0-9A-F]+=[0-9A-F]+$", str)
        Assert.Equal("value2", qs.Decrypt(str, "par2"))
    End Sub

    <Fact>
    Public Sub QueryString_ParameterName_PrefixesTheString()
        Dim qs As New QueryString With {.ParameterName = "q="}
        Dim str As String = qs.Encrypt("par1", "value1")
        Assert.StartsWith("q=", str)
        Assert.Equal("value1", qs.Decrypt(str, "par1"))
    End Sub

    <Fact>
    Public Sub QueryString_OneTwoThreePairOverloads()
        Dim qs As New QueryString
        Assert.Equal("v1", qs.Decrypt(qs.Encrypt("p1", "v1"), "p1"))
        Assert.Equal("v2", qs.Decrypt(qs.Encrypt("p1", "v1", "p2", "v2"), "p2"))
        Assert.Equal("v3", qs.Decrypt(qs.Encrypt("p1", "v1", "p2", "v2", "p3", "v3"), "p3"))
    End Sub

    <Fact>
    Public Sub Serialization_ToFileAndBackFromFileAndStream()
        Dim path As String = IO.Path.GetTempFileName()
        Dim ser As New Serialization
        ser.Serialize(path, New ArrayList From {"a", 1})
        Assert.Equal({"a", 1}, CType(ser.DeSerialize(path), ArrayList).ToArray)
        Using fs As FileStream = File.OpenRead(path)
            Assert.Equal({"a", 1}, CType(ser.DeSerialize(fs), ArrayList).ToArray)
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub RandomPassword_OfLengthN_DrawsFromTheCharset()
        Dim cs As New CharSets
        cs.Charset = cs.Charset_Numeric
        Assert.Matches("^[0-9]{25}$", cs.RandomPassword(25))
    End Sub

    ' --- rules the jobs rest on ---

    <Theory>
    <InlineData(" PAR2 ", "value2")>
    <InlineData("par9", "")>
    Public Sub QueryString_LooksUpParameterByTrimmedCaseFreeName(name As String, expected As String)
        Dim qs As New QueryString
        Assert.Equal(expected, qs.Decrypt(qs.Encrypt("par1", "value1", "par2", "value2"), name))
    End Sub

    <Theory>
    <InlineData(True, 32)>
    <InlineData(False, 16)>
    Public Sub ShortKey_IsPaddedWithSpaces_LongKeyCut(rijndael As Boolean, size As Integer)
        Dim shortKey As Object = If(rijndael, CObj(New Rijndael), New RC2)
        Dim padded As Object = If(rijndael, CObj(New Rijndael), New RC2)
        shortKey.SecretKey = "abc"
        padded.SecretKey = "abc".PadRight(size) & "ignored"
        Assert.Equal("Hello", padded.DecryptFromString(shortKey.EncryptToString("Hello")))
    End Sub

    <Theory>
    <InlineData("0A", 10)>
    <InlineData("A0", 160)>
    Public Sub Hex_ReadsTwoCharacterPairs(text As String, value As Byte)
        Assert.Equal(New Byte() {value, value}, New Hex().Decrypt(text & text))
    End Sub

    <Theory>
    <InlineData(Alghoritm.Rijndael)>
    <InlineData(Alghoritm.RC2)>
    Public Sub QueryString_UsesItsVector(alg As Alghoritm)
        Dim a As New QueryString With {.Algorithm = alg, .Vector = "vector one"}
        Dim b As New QueryString With {.Algorithm = alg, .Vector = "vector two"}
        Assert.NotEqual(a.Encrypt("p", "v"), b.Encrypt("p", "v"))
    End Sub

End Class
