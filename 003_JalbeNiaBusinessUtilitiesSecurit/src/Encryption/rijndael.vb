Imports System
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO

Namespace Encryption

    ''' <summary>
    ''' Encryption class utilizing the Rijndael Encryption Standard.  An
    ''' industry standard encryption protocol.  These are decent methods for
    ''' a basic to mid level security application.  Clever hackers can get into
    ''' the source of the class and locate and find your hardcoded secret keys
    ''' and vector keys.  Although more key information could be developed
    ''' methods for accepting even better zero hardcoded key encryption into this
    ''' class could be devveloped in the future.  Zero key encryption would increase
    ''' the security of the data over 256% assuming hackers couldn't patterns in the
    ''' output encypted keys.
    ''' </summary>
    ''' <remarks>
    ''' The primary methods include:-
    '''     DecryptFromString, 
    '''     Decrypt, 
    '''     EncryptToString, and
    '''     Encrypt
    ''' All of these methods use strings or byte arrays to encrypt and decrypt values.
    ''' The strings are actually output as hex or doubled byte hexadecimal values.
    ''' </remarks>
    Public Class Rijndael

        Private _DefaultVector As String = "REPLACE_WITH_RIJNDAEL_DEFAULT_VECTOR"
        Private _SecretKey As String = "REPLACE_WITH_RIJNDAEL_SECRET_KEY"
        Private _Vector As String = _DefaultVector
        Public Property SecretKey() As String
            Get

                Return _SecretKey

            End Get
            Set(ByVal Value As String)

                _SecretKey = Value

            End Set
        End Property
        Public Property Vector() As String
            Get

                Return _Vector

            End Get
            Set(ByVal Value As String)
                _Vector = Value

            End Set
        End Property
        Public Function DecryptFromString(ByVal value As String) As String
            Dim data As String = String.Empty
            Try
                Dim h As New Hex
                data = Me.Decrypt(h.Decrypt(value))

            Catch err As Exception
                Throw (err)
            End Try
            Return (data)
        End Function
        Public Function Decrypt(ByVal value() As Byte) As String
            If value Is Nothing Then Return String.Empty
            Dim text, SecretKey_pad As String
            Try
                Dim ArBytes() As Byte
                Dim Rij As New RijndaelManaged()

                'The primary KEY type with lower case and capital letters
                'This is the KEY variable

                Rij.KeySize = 256
                Rij.BlockSize = 256
                SecretKey_pad = Me.SecretKey.PadRight(CInt((Rij.KeySize / 8)), " ")
                Me.SecretKey = SecretKey_pad.Substring(0, CInt(Rij.KeySize / 8))

                'The continuous vector with mixed cases and weird characters
                'This is the IV variable

                SecretKey_pad = Me.Vector.PadRight(CInt((Rij.BlockSize / 8)), " ")
                Me.Vector = SecretKey_pad.Substring(0, CInt((Rij.BlockSize / 8)))
                Dim Decryptor As ICryptoTransform = Rij.CreateDecryptor(Encoding.ASCII.GetBytes(Me.SecretKey), Encoding.ASCII.GetBytes(Me.Vector))
                Dim Memory_ArBytes As New MemoryStream(value)
                Dim DecryptionStream As New CryptoStream(Memory_ArBytes, Decryptor, CryptoStreamMode.Read)
                ReDim ArBytes(value.Length)
                DecryptionStream.Read(ArBytes, 0, ArBytes.Length)
                Dim Encoder As New UTF8Encoding
                text = Encoder.GetString(ArBytes).Replace(vbNullChar, "")
                Return (text)
            Catch err As Exception
                Throw (err)
            End Try

        End Function

        Public Function EncryptToString(ByVal value As String) As String
            Dim data As String = String.Empty
            Try
                Dim h As New Hex
                data = h.Encrypt(Me.Encrypt(value))
            Catch err As Exception
                Throw (err)
            End Try
            Return (data)
        End Function
        Public Function Encrypt(ByVal value As String) As Byte()
            Dim text24() As Byte
            Dim text_pad As String
            Try
                Dim Ext As New UTF8Encoding()
                Dim text16() As Byte
                text16 = Ext.GetBytes(value)
                Dim Rij As New RijndaelManaged()

                'The primary KEY type with lower case and capital letters
                'This is the _Key variable
                Rij.KeySize = 256
                Rij.BlockSize = 256
                text_pad = Me.SecretKey.PadRight(CInt((Rij.KeySize / 8)), " ")
                Me.SecretKey = text_pad.Substring(0, CInt((Rij.KeySize / 8)))

                'The continuous vector with mixed cases and weird characters
                'This is the _IV variable
                text_pad = Me.Vector.PadRight(CInt((Rij.BlockSize / 8)), " ")
                Me.Vector = text_pad.Substring(0, CInt((Rij.BlockSize / 8)))
                Dim Encryptor As ICryptoTransform = Rij.CreateEncryptor(Encoding.ASCII.GetBytes(SecretKey), Encoding.ASCII.GetBytes(Vector))
                Dim memory16 As New MemoryStream()
                Dim CryptoStream16 As New CryptoStream(memory16, Encryptor, CryptoStreamMode.Write)
                CryptoStream16.Write(text16, 0, text16.Length)
                CryptoStream16.FlushFinalBlock()
                text24 = memory16.ToArray()
                Return text24
            Catch err As Exception
                Throw (err)
            End Try
        End Function

        Public Sub New()
        End Sub
        Public Sub New(ByVal SecretKey As String)
            Me.SecretKey = SecretKey
            Me.Vector = _DefaultVector
        End Sub
        Public Sub New(ByVal SecretKey As String, ByVal Vector As String)
            Me.SecretKey = SecretKey
            Me.Vector = Vector
        End Sub
        Public Shared Function generate_NewSecretKey() As String
            Dim char_Utility As New Utility.CharSets
            char_Utility.Charset = char_Utility.Charset_All
            Return char_Utility.RandomPassword(32)
        End Function

        Public Shared Function generate_NewVector() As String
            Dim char_Utility As New Utility.CharSets
            char_Utility.Charset = char_Utility.Charset_All
            Return char_Utility.RandomPassword(32)
        End Function
    End Class
End Namespace
