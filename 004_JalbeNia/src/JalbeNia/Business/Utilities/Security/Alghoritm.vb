Namespace JalbeNia.Business.Utilities.Security.Encryption
    ''' <summary>
    ''' Explicit values from 100 to 250 in steps of 50, not 0-based.
    ''' </summary>
    Public Enum Alghoritm
        [Hex] = 100
        [HexString] = 150
        Rijndael = 200
        RC2 = 250
    End Enum
End Namespace
