Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Elenca la tipologia di dati offerta dal componente
    ''' </summary>
    Public Enum Kind
        ''' <summary>
        ''' Informazioni connesse alle banche
        ''' </summary>
        Banche
        ''' <summary>
        ''' Informazioni connesse al prefisso telefonico italiano
        ''' </summary>
        PrefissiTelefoniciNazionali
        ''' <summary>
        ''' Informazioni connesse al prefisso telefonico internazionale
        ''' </summary>
        PrefissiTelefoniciInternazionali
        ''' <summary>
        ''' Informazioni connesse al comune e al codice di avviamento postale
        ''' </summary>
        ComuniCodiciPostali
        ''' <summary>
        ''' Informazioni connesse al comune e al codice catastale
        ''' </summary>
        ComuniCodiceCatastali
        ''' <summary>
        ''' Informazioni connesse al codice fiscale
        ''' </summary>
        ComuniCodiciFiscali
    End Enum
End Namespace
