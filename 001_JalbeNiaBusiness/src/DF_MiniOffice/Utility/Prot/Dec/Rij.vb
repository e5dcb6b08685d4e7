Option Explicit On 
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Namespace DF_MiniOffice.Utility.Prot.Dec
    Friend Class Rij
        'Decrypt the data
        Friend Shared Function Dec(ByVal value As Byte(), ByVal SecretKey As String, ByVal Vector As String) As String
            If (value Is Nothing) Then Return String.Empty
            Try
                Dim rm As New RijndaelManaged()
                ' The key and the vector arrive as Base64 strings and are decoded to raw bytes.
                ' The cipher mode and padding of RijndaelManaged are left at their defaults.
                Dim TransformA As ICryptoTransform = rm.CreateDecryptor(Convert.FromBase64String(SecretKey), Convert.FromBase64String(Vector))
                Dim MS As New MemoryStream(value)
                Dim Cst As New CryptoStream(MS, TransformA, CryptoStreamMode.Read)
                ' The buffer is one byte longer than the ciphertext, so any bytes the read does
                ' not fill stay zero; Decrypt strips them.
                Dim b(value.Length) As Byte
                Cst.Read(b, 0, b.Length)
                ' ASCII decoding turns any byte above 127 into '?'.
                Return Encoding.ASCII.GetString(b)
            Catch ex As System.Exception
                Throw ex
            End Try
        End Function
    End Class
End Namespace
