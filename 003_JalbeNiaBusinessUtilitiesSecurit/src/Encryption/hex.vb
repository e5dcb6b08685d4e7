Option Explicit On 
Option Strict On


Imports System
Imports System.Security.Cryptography
Imports System.Text

Namespace Encryption


    ''' <summary>
    ''' Imputs standard string and outputs
    ''' hexadecimal string
    '''
    ''' Utillity class that imputs bytes or hex strings and takes
    ''' the hex values and returns non-encrypted values or encrypted
    ''' values.  This abstracts the notion of the numerical or hex
    ''' contents of data.  Very handy if you don't understand about
    ''' binary and you still need studly code. ;>
    ''' </summary>
    ''' <remarks>
    ''' A basic set of methods that allow the ability to
    ''' automatically create byte strings of hexadecimal characters
    ''' and also allows the capability of translating
    ''' strings of hexadecimal character to binary byte arrays
    ''' of data.  This is a basic data format decoder class for
    ''' Hexadecimal values.  It was initially developed to prepare
    ''' encryption protocol desired for the Encryption class.
    '''
    ''' </remarks>
    Public Class Hex

        ''' <summary>
        '''  Feed hex string "74657374". Returned byte array contains 
        '''  &amp;H74 &amp;H65 &amp;H73 &amp;H74, the characters of "test". 
        ''' </summary>
        Public Function Decrypt(ByVal value As String) As Byte()
            Try
                If value.Length = 0 Then Return Nothing
                Dim data(CInt((value.Length - 2) / 2)) As Byte
                Dim loop_value() As Char = value.ToCharArray
                Dim int_x As Int32 = 0
                For int_x = 0 To loop_value.Length - 1 Step 2
                    Dim int_y As Integer = CInt(int_x / 2)
                    If loop_value(int_x).ToString = "0" Then
                        data(int_y) = CByte(Int("&H" & loop_value(int_x + 1).ToString))
                    Else
                        Dim str1 As String = "&H"
                        Dim str2 As String = loop_value(int_x).ToString
                        Dim str3 As String = loop_value(int_x + 1).ToString
                        Dim cat As String = String.Concat(str1, str2, str3)
                        data(int_y) = CByte(Int(cat))
                    End If
                Next
                Decrypt = data
            Catch err As Exception
                Throw err
            End Try
        End Function
        ''' <summary>
        ''' Converts the byte array into a string of hexadecimal values,
        ''' two characters for each byte.
        ''' </summary>
        Public Function Encrypt(ByVal value() As Byte) As String
            Try
                Return BytetoHexStringRepresentation(value)
            Catch err As Exception
                Throw err
            End Try
        End Function
        ''' <summary>
        ''' Feed byte array of characters of "test". Returned string contains "74657374". 
        ''' </summary>
        Private Function BytetoHexStringRepresentation(ByVal arrInput As Byte()) As String
            Try
                Dim strHexResult As String = ""
                Dim intX As Integer
                For intX = 0 To arrInput.Length - 1
                    strHexResult += Conversion.Hex(arrInput(intX)).ToString.PadLeft(2, CChar("0"))
                Next
                Return strHexResult
            Catch err As Exception
                Throw err
            End Try
        End Function
    End Class
End Namespace
