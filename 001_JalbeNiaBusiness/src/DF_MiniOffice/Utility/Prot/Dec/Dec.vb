Namespace DF_MiniOffice.Utility.Prot.Dec
    Friend Class Dec
        Friend Shared Function c(ByVal value As Byte(), ByVal s1 As String, ByVal s2 As String) As String
            Try
                If (value Is Nothing) Then Return String.Empty
                Return Rij.Dec(value, s1, s2).Replace(Chr(0), String.Empty)
            Catch ex As System.Exception
                Throw ex
            End Try
        End Function
    End Class
End Namespace
