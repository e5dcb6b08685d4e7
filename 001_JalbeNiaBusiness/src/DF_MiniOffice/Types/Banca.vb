Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Rappresenta un componente Banca
    ''' </summary>
    <Serializable()> Public Structure Banca
        ''' <summary>
        ''' Nome intero dell'istituto usato dall'archiviazione dei dati
        ''' </summary>
        Friend EN_Istituto() As Byte
        ''' <summary>
        ''' Codice interno
        ''' </summary>
        Dim id As Int32
        ''' <summary>
        ''' Codice ABI
        ''' </summary>
        Dim ABI As String
        ''' <summary>
        ''' Codice CAB
        ''' </summary>
        Dim CAB As String
        ''' <summary>
        ''' Codice del controllo del conto corrente
        ''' </summary>
        Dim CinABI As String
        ''' <summary>
        ''' Nome istituto
        ''' </summary>
        Dim Istituto As String
        ''' <summary>
        ''' Filiale
        ''' </summary>
        Dim Filiale As String
        ''' <summary>
        ''' Indirizzo
        ''' </summary>
        Dim Indirizzo As String
        ''' <summary>
        ''' Città
        ''' </summary>
        Dim Citta As String
        ''' <summary>
        ''' Località
        ''' </summary>
        Dim Localita As String
        ''' <summary>
        ''' Provincia
        ''' </summary>
        Dim Provincia As String
        ''' <summary>
        ''' Cap localizzativo della filiale
        ''' </summary>
        Dim CAP As String
    End Structure
End Namespace
