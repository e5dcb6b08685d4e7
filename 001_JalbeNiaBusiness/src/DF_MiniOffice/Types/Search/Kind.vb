Namespace DF_MiniOffice.Types.Search
    ''' <summary>
    ''' Determina la tipologia di risultati da restituire
    ''' </summary>
    Public Enum Kind
        ''' <summary>Ottiene i risultati restituiti come lista logica</summary>
        List
        ''' <summary>Ottiene i risultati restituiti come dataset ADO.NET</summary>
        Dataset
        ''' <summary>Ottiene i risultati restituiti come array di record associato</summary>
        ClassArray
        ''' <summary>Ottiene i risultati in tutti gli output possibili</summary>
        All
    End Enum
End Namespace
