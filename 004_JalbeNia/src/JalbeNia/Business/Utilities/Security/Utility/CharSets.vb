Imports System.Security.Cryptography

Namespace JalbeNia.Business.Utilities.Security.Utility
    ''' <summary>
    ''' Holds a chosen character set and builds random strings from it, using a cryptographic random
    ''' generator.
    ''' </summary>
    Public Class CharSets

        ''' <summary>
        ''' A property is called during field initialization here; it returns constant text, so the
        ''' default is always Charset_All.
        ''' </summary>
        Private _Charset As String = Charset_All

#Region "Properties"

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

        ''' <summary>
        ''' Has 62 characters: 52 letters followed by 10 digits.
        ''' </summary>
        Public ReadOnly Property Charset_AlphaNumeric() As String
            Get
                Return Charset_Alpha & Charset_Numeric
            End Get
        End Property

        Public ReadOnly Property Charset_AlphaNumericSymbol14() As String
            Get
                Return Charset_AlphaNumeric & Charset_Symbol14
            End Get
        End Property
        ''' <summary>
        ''' Appends 19 more symbols, including the space and the double quote written as "" in the
        ''' literal. Together with 62 alphanumerics and 14 symbols that makes 95, each printable
        ''' ASCII character exactly once.
        ''' </summary>
        Public ReadOnly Property Charset_All() As String
            Get
                Return Charset_AlphaNumericSymbol14 & "~`[]{}|\:;"" '<>,.?/"
            End Get
        End Property

        Public Property Charset() As String
            Get
                Return _Charset
            End Get
            Set(ByVal value As String)
                ' In VB, both Nothing and "" compare equal to String.Empty, so either one leaves
                ' the current set in place.
                If value <> String.Empty Then _Charset = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Generate a random total character password
        ''' </summary>
        ''' <param name="PasswordLength">the wanted password length</param>
        ''' <returns>random password</returns>
        Public ReadOnly Property RandomPassword(ByVal PasswordLength As Integer) As String
            Get
                Dim _strPPassword As String = String.Empty
                Try
                    ' The Using block disposes the generator after the whole string is built.
                    Using _rng As RandomNumberGenerator = RandomNumberGenerator.Create()
                        ' An upper bound of 3 gives the four bytes that ToUInt32 reads.
                        Dim _randomBytes(3) As Byte
                        ' The loop adds one character per pass. A length of zero or less skips the
                        ' loop and returns an empty string.
                        Do While _strPPassword.Length < PasswordLength
                            _rng.GetBytes(_randomBytes)
                            ' Unsigned Mod maps the 32-bit value into 0 to Length - 1. For
                            ' example, 1000 Mod 95 is 50, which is 'y' in Charset_All.
                            Dim _index As Integer = CInt(BitConverter.ToUInt32(_randomBytes, 0) Mod CUInt(Charset.Length))
                            _strPPassword = _strPPassword & Charset.Substring(_index, 1)
                        Loop
                    End Using
                Catch ex As Exception
                    Throw ex
                End Try
                Return _strPPassword
            End Get
        End Property

        ''' <summary>
        ''' Generate a random 10 character password
        ''' </summary>
        ''' <returns>random password</returns>
        Public ReadOnly Property RandomPassword() As String
            Get
                Try
                    ' Draws ten characters from whatever Charset currently holds, not necessarily
                    ' Charset_All.
                    Return Me.RandomPassword(10)
                Catch ex As Exception
                    Throw ex
                End Try
            End Get
        End Property

    End Class
End Namespace
