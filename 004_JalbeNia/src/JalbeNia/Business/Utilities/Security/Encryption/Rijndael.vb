Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports JalbeNia.Business.Utilities.Security.Utility


Namespace JalbeNia.Business.Utilities.Security.Encryption

    ''' <summary>
    ''' Rijndael cipher with a 256-bit key and a 256-bit block. Before every call the key and vector
    ''' strings are fitted to 32 ASCII characters. The Hex-based string methods sit on top of the
    ''' byte methods, as in RC2.
    ''' </summary>
    Public Class Rijndael

        ''' <summary>
        ''' This vector applies when none is passed, and the one-argument constructor restores it.
        ''' </summary>
        Private _defaultVector As String = "RIJNDAEL_DEFAULT_VECTOR_PLACEHOLDER"
        Private _SecretKey As String = "RIJNDAEL_DEFAULT_SECRET_KEY_PLACEHOLDER"
        Private _Vector As String = _defaultVector

#Region "Properties"
        ''' <summary>
        ''' Encrypt and Decrypt replace this value with its fitted 32-character form; for example, a
        ''' 10-character key gains 22 trailing spaces.
        ''' </summary>
        Public Property SecretKey() As String
            Get
                Return _SecretKey
            End Get
            Set(ByVal value As String)
                _SecretKey = value
            End Set
        End Property
        Public Property Vector() As String
            Get
                Return _Vector
            End Get
            Set(ByVal value As String)
                _Vector = value
            End Set
        End Property
#End Region

#Region "Decrypt"

        ''' <summary>
        ''' Hex.Decrypt turns the text produced by EncryptToString back into ciphertext bytes, and
        ''' Decrypt then reverses the cipher with the same key and vector.
        ''' </summary>
        Public Function DecryptFromString(ByVal value As String) As String
            Dim _result As String = String.Empty
            Try
                Dim _Hex As New Hex
                _result = Decrypt(_Hex.Decrypt(value))
            Catch ex As Exception
                Throw ex
            End Try
            Return _result
        End Function
        Public Function Decrypt(ByVal value As Byte()) As String
            ' A Nothing array returns an empty string rather than throwing.
            If value Is Nothing Then Return String.Empty

            Dim _result As String
            Try
                Dim _rijndael As New RijndaelManaged()
                With _rijndael
                    .KeySize = 256
                    ' A 256-bit block is valid for RijndaelManaged but not for AES proper, which
                    ' fixes the block at 128 bits. Ciphertext from this class therefore only
                    ' decrypts with a Rijndael setup that uses the same sizes.
                    .BlockSize = 256
                End With
                ' KeySize / 8 and BlockSize / 8 are both 32, so the key and vector are
                ' space-padded or cut to exactly 32 characters. A generated 32-character value
                ' passes through unchanged.
                SecretKey = SecretKey.PadRight((_rijndael.KeySize / 8), " ").Substring(0, (_rijndael.KeySize / 8))
                Vector = Vector.PadRight((_rijndael.BlockSize / 8), " ").Substring(0, (_rijndael.BlockSize / 8))

                ' ASCII maps each character to one byte, giving the 32-byte key and vector the
                ' sizes require; non-ASCII characters turn into '?'.
                Dim _cryptoTransform As ICryptoTransform = _rijndael.CreateDecryptor(Encoding.ASCII.GetBytes(SecretKey), Encoding.ASCII.GetBytes(Vector))
                
                Dim CryptoMemoryStream As New MemoryStream(value)
                Dim _cryptoStream As New CryptoStream(CryptoMemoryStream, _cryptoTransform, CryptoStreamMode.Read)
                ' The inclusive upper bound makes value.Length + 1 bytes, which is enough for the
                ' plaintext. Bytes left unfilled remain zero.
                Dim _decryptedBytes(value.Length) As Byte

                _cryptoStream.Read(_decryptedBytes, 0, _decryptedBytes.Length)

                ' Zero bytes left in the buffer decode as null characters and are removed. Null
                ' characters inside the real plaintext are also lost.
                _result = Encoding.UTF8.GetString(_decryptedBytes).Replace("" & vbNullChar & "", String.Empty)

            Catch ex As Exception
                Throw ex
            End Try
            Return _result
        End Function

#End Region

#Region "Encrypt"

        ''' <summary>
        ''' The cipher bytes from Encrypt go through Hex.Encrypt, producing text that
        ''' DecryptFromString can read back.
        ''' </summary>
        Public Function EncryptToString(ByVal value As String) As String
            Dim _result As String = String.Empty
            Try
                Dim _Hex As New Hex
                _result = _Hex.Encrypt(Encrypt(value))
            Catch ex As Exception
                Throw ex
            End Try
            Return _result
        End Function
        Public Function Encrypt(ByVal value As String) As Byte()
            Try
                ' GetBytes throws on a Nothing value, and that exception is rethrown as is.
                Dim ClearBytes As Byte() = Encoding.UTF8.GetBytes(value)
                Dim _rijndael As New RijndaelManaged
                With _rijndael
                    .KeySize = 256
                    .BlockSize = 256
                End With
                SecretKey = SecretKey.PadRight((_rijndael.KeySize / 8), " ").Substring(0, (_rijndael.KeySize / 8))
                Vector = Vector.PadRight((_rijndael.BlockSize / 8), " ").Substring(0, (_rijndael.BlockSize / 8))

                Dim _cryptoTransform As ICryptoTransform = _rijndael.CreateEncryptor(Encoding.ASCII.GetBytes(SecretKey), Encoding.ASCII.GetBytes(Vector))
                Dim CryptoMemoryStream As New MemoryStream()
                Dim _cryptoStream As New CryptoStream(CryptoMemoryStream, _cryptoTransform, CryptoStreamMode.Write)

                _cryptoStream.Write(ClearBytes, 0, ClearBytes.Length)
                ' FlushFinalBlock appends PKCS7 padding, so the result is a multiple of 32 bytes:
                ' 5 bytes of text give 32, and exactly 32 give 64.
                _cryptoStream.FlushFinalBlock()

                Return CryptoMemoryStream.ToArray()
            Catch ex As Exception
                Throw ex
            End Try
        End Function
#End Region
        ''' <summary>
        ''' Returns 32 characters from Charset_All, exactly the key length used here, so fitting
        ''' leaves the key unchanged.
        ''' </summary>
        Public Shared Function generate_NewSecretKey() As String
            Dim _charsets As New CharSets
            _charsets.Charset = _charsets.Charset_All
            Return _charsets.RandomPassword(32)
        End Function

        ''' <summary>
        ''' Returns 32 characters, matching the 32-byte block, so the whole value is used as the
        ''' vector.
        ''' </summary>
        Public Shared Function generate_NewVector() As String
            Dim _charsets As New CharSets
            _charsets.Charset = _charsets.Charset_All
            Return _charsets.RandomPassword(32)
        End Function

        Sub New()

        End Sub
        Sub New(ByVal SecretKey As String)
            Me.SecretKey = SecretKey
            Vector = _defaultVector
        End Sub
        ''' <summary>
        ''' Replaces both defaults. Values of any length are accepted and are fitted only when
        ''' Encrypt or Decrypt runs.
        ''' </summary>
        Sub New(ByVal SecretKey As String, ByVal Vector As String)
            Me.SecretKey = SecretKey
            Me.Vector = Vector
        End Sub
    End Class

End Namespace
