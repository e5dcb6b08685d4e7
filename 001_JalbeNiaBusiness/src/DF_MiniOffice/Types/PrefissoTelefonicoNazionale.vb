Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Informazioni connesse al prefisso telefonico nazionale
    ''' </summary>
    <Serializable()> Public Structure PrefissoTelefonicoNazionale
        ''' <summary>
        ''' Nome intero del distretto telefonico. Utilizzato dalla struttura di ricerca del software
        ''' </summary>
        ''' <remarks>Non impostare questo campo, perché serve solo per strutturare la ricerca</remarks>
        Friend EN_DistrettoTelefonico() As Byte
        ''' <summary>
        ''' Codice univoco del record
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Contiene il nome di un distretto telefonico
        ''' </summary>
        Public DistrettoTelefonico As String
        ''' <summary>
        ''' Sigla della provincia, connessa al distretto telefonico
        ''' </summary>
        Public Provincia As String
        ''' <summary>
        ''' Prefisso telefonico nazionale
        ''' </summary>
        Public Prefisso As String
        ''' <summary>
        ''' Contiene il nome intero della regione del distretto telefonico
        ''' </summary>
        Public Regione As String
    End Structure
End Namespace
