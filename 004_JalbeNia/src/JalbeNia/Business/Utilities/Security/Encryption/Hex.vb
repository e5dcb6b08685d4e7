Namespace JalbeNia.Business.Utilities.Security.Encryption
''' <summary>
''' Classe di criptaggio e decriptaggio
''' con codifiche esadecimali
''' </summary>
Public Class Hex

    ''' <summary>
    ''' Effettua la decodifica e converte il valore esadecimale
    ''' in un array di byte 
    ''' </summary>
    ''' <param name="value">Stringa esadecimale da convertire</param>
    Public Function Decrypt(ByVal value As String) As Byte()
        Dim ByteConverted() As Byte
        Dim CharConverted() As Char
        Dim CharElementNr As Integer
        Try
            '- Inizializza l'array di output
            '- Se nella stringa non sono presenti caratteri torna un array nullo
            If value.Length = 0 Then Return Nothing
            ReDim ByteConverted(CInt((value.Length - 2) / 2))
            '- Effettua la conversione in array
            CharConverted = value.ToCharArray
            '- Esegue il ciclo dei valori
            For CharElementNr = 0 To CharConverted.Length - 1 Step 2
                '- Estrae il carattere ripetuto da prendere in considerazione
                If CharConverted(CharElementNr).ToString = "0" Then
                    '- Controlla il valore e provvede a escludere lo zero dalla conversione del valore 
                    ByteConverted(CharElementNr / 2) = Int("&H" & _
                                                           CharConverted(CharElementNr + 1).ToString)
                Else
                    ByteConverted((CharElementNr) / 2) = Int("&H" & _
                                                             CharConverted(CharElementNr).ToString & _
                                                            CharConverted(CharElementNr + 1).ToString)
                End If
            Next
            '- Provvede a scaricare l'array
            Return ByteConverted
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Effettua la codifica e converte il valore din formato esadecimale
    ''' </summary>
    ''' <param name="value">Valore da convertire</param>
    Public Function Encrypt(ByVal value() As Byte) As String
        Try
            Return ConvertByteToHex(value)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Converte un array di byte in una stringa esadecimale equivalente
    ''' </summary>
    ''' <param name="Array">Array di byte da convertire</param>
    Private Function ConvertByteToHex(ByVal Array() As Byte) As String
        Dim HexValue As String
        Dim ElementCount As Integer
        '- estrae il valore in formato esadecimale
        HexValue = ""
        Try
            For ElementCount = 0 To Array.Length - 1
                HexValue = HexValue & _
                            Conversion.Hex(Array(ElementCount)).ToString.PadLeft(2, "0")
            Next
            Return HexValue
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
End Namespace
