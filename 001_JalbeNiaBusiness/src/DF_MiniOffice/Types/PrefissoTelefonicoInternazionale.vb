Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Struttura del prefisso telefonico internazionale
    ''' </summary>
    ''' <remarks>Per rendere più velocemente ed efficacemente usabile i dati, non vengono utilizzate le classi
    ''' ma delle strutture</remarks>
    <Serializable()> Public Structure PrefissoTelefonicoInternazionale
        ''' <summary>
        ''' Proprietà utilizzata dal dataset interno per effettuare le ricerche
        ''' </summary>
        Friend EN_Paese() As Byte
        ''' <summary>
        ''' Un codice interno di identificazione del dato associato al record.
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Contiene il nome di una nazione avente un determinato prefisso telefonico internazionale
        ''' </summary>
        Public Paese As String
        ''' <summary>
        ''' Prefisso telefonico internazionale
        ''' </summary>
        Public Prefisso As String
    End Structure
End Namespace
