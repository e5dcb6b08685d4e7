Namespace DF_MiniOffice.Types.Search
    ''' <summary>
    ''' Determina il tipo di ricerca da condurre in base al match logico
    ''' </summary>
    Public Enum WordsMatchCriteria
        ''' <summary>Restituisce il risultato se una delle parole elencate è contenuta nella clausola</summary>
        Any
        ''' <summary>Restituisce il risultato se tutte le parole elencate sono contenute nella clausola</summary>
        All
        ''' <summary>Restituisce il risultato se la clausola è uguale a quella ricercata</summary>
        Exact
        ''' <summary>Restituisce il risultato se la parola è contenuta nella clausola 
        ''' (anche un'unica lettera, come un articolo)</summary>
        Contained
    End Enum

    ''' <summary>
    ''' Indica l'uso che può accadere utilizzando più campi all'interno di una clausola nei motori di ricerca.
    ''' </summary>
    Public Enum CrossSearchFieldsCriteria
        ''' <summary>La clausola di ricerca può essere soddisfatta da uno qualsiasi dei campi</summary>
        AnyFields
        ''' <summary>La clausola di ricerca deve essere soddisfatta da tutti i campi</summary>
        AllFields
    End Enum
End Namespace
