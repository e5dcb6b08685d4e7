Namespace JalbeNia.Business.Utilities.Security.Encryption
''' <summary>
''' Classe destinata a gestire esclusivamente stringhe
''' convertite in formato esadecimale per l'invio via form o via url
''' dei parametri
''' </summary>
Public Class HexString

    ''' <summary>
    ''' Effettua la codifica della stringa in formato esadecimale
    ''' </summary>
    ''' <param name="value">Valore in chiaro</param>
    ''' <returns>La stringa esadecimale corrispondente</returns>
    Public Function Encrypt(ByVal value As String) As String
        Try
            '- Effettua la conversione tramite la codifica UTF8
            '  contenente i caratteri esadecimali
            If value.Length = 0 Then Return String.Empty

            Dim Convert As New Hex
            Return Convert.Encrypt(System.Text.Encoding.UTF8.GetBytes(value))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    '''  Effettua la decodifica ricostruendo un array di byte 
    ''' </summary>
    ''' <param name="value">Valore criptato</param>
    Public Function Decrypt(ByVal value As String) As String
        Try
            '- Effettua la conversione in base alla codifica UTF8
            Dim Convert As New Hex
            Return System.Text.Encoding.UTF8.GetString(Convert.Decrypt(value))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
End Namespace
