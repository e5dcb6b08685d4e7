Namespace DF_MiniOffice.Utility.Prot.Dec
    Friend Class Dec
        ''' <summary>
        ''' Null ciphertext gives an empty string. Zero characters are removed because Rij.Dec
        ''' leaves zero bytes in the unused tail of its buffer.
        ''' </summary>
        Friend Shared Function Decrypt(ByVal value As Byte(), ByVal SecretKey As String, ByVal Vector As String) As String
            Try
                If (value Is Nothing) Then Return String.Empty
                Return Rij.Dec(value, SecretKey, Vector).Replace(Chr(0), String.Empty)
            Catch ex As System.Exception
                Throw ex
            End Try
        End Function
    End Class
End Namespace
