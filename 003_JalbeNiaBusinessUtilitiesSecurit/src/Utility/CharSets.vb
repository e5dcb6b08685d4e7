Imports System
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Text
Namespace Utility

    Public Class CharSets
        ''' <summary>
        ''' Initialised from Charset_All, so passwords draw from all 95 printable ASCII characters
        ''' (52 letters, 10 digits, 14 symbols, 18 other punctuation marks and the space) until
        ''' Charset is set.
        ''' </summary>
        Private ActiveCharset As String = Charset_All
        Public ReadOnly Property Charset_Symbol14() As String
            Get
                Return "!@#$%^&*()-_+="
            End Get
        End Property
        Public ReadOnly Property Charset_Numeric() As String
            Get
                Return "0123456789"
            End Get
        End Property
        Public ReadOnly Property Charset_Alpha() As String
            Get
                Return "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
            End Get
        End Property
        Public ReadOnly Property Charset_AlphaNumeric() As String
            Get
                Return (Charset_Alpha + Charset_Numeric)
            End Get
        End Property
        Public ReadOnly Property Charset_AlphaNumericSymbol14() As String
            Get
                Return (Charset_AlphaNumeric + Charset_Symbol14)
            End Get
        End Property
        Public ReadOnly Property Charset_All() As String
            Get
                ' Chr(&H22) supplies the double quote, and the last literal begins with a space,
                ' so both are included in the set.
                Return (Charset_AlphaNumericSymbol14 + "~`[]{}|\:;" + Chr(&H22) + " '<>,.?/")
            End Get
        End Property
        Public Property Charset() As String
            Get

                Return ActiveCharset
            End Get
            Set(ByVal Value As String)

                ' An empty value, or Nothing (which VB compares as equal to String.Empty), is
                ' ignored, so Charset never becomes empty and the Mod by Charset.Length below
                ' cannot divide by zero.
                If Value <> String.Empty Then
                    ActiveCharset = Value
                End If

            End Set
        End Property

        Public ReadOnly Property RandomPassword() As String
            Get
                Try
                    ' The parameterless form uses a fixed length of 10.
                    Return Me.RandomPassword(10)
                Catch err As Exception
                    Throw (err)
                End Try
            End Get
        End Property
        Public ReadOnly Property RandomPassword(ByVal PasswordLength As Integer) As String
            Get
                Dim loop_RandomPassword As String
                loop_RandomPassword = String.Empty
                Try
                    Dim rng As New RNGCryptoServiceProvider
                    Dim randomBytes(3) As Byte
                    ' A zero or negative length skips the loop and returns an empty string.
                    Do While loop_RandomPassword.Length < PasswordLength
                        rng.GetBytes(randomBytes)
                        ' Four random bytes form an Int32. The mask clears its sign bit so Mod
                        ' yields 0 to Length-1, and +1 converts this to Mid's 1-based position.
                        ' For example, a value of 200 with Charset_Numeric gives 200 Mod 10 = 0,
                        ' so position 1, which is "0".
                        loop_RandomPassword += Mid(Charset, ((BitConverter.ToInt32(randomBytes, 0) And &H7FFFFFFF) Mod Charset.Length) + 1, 1)
                    Loop
                Catch err As Exception
                    Throw (err)
                End Try
                Return (loop_RandomPassword)
            End Get
        End Property

    End Class
   
End Namespace
