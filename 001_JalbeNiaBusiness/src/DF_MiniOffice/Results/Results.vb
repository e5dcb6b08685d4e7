Namespace DF_MiniOffice.Results
    ''' <summary>
    ''' Rappresenta i risultati restituiti dall'algoritmo di ricerca sotto forma di lista logica
    ''' </summary>
    Public Structure List
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public Banche As System.Collections.Generic.List(Of Types.Banca)
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public ComuniCodiciPostali As System.Collections.Generic.List(Of Types.ComuneCodicePostale)
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public ComuniCodiciCatastali As System.Collections.Generic.List(Of Types.ComuneCodiceCatastale)
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public ComuniCodiciFiscali As System.Collections.Generic.List(Of Types.ComuneCodiceFiscale)
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public PrefissiTelefoniciNazionali As System.Collections.Generic.List(Of Types.PrefissoTelefonicoNazionale)
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public PrefissiTelefoniciInternazionali As System.Collections.Generic.List(Of Types.PrefissoTelefonicoInternazionale)
    End Structure

    ''' <summary>
    ''' Rappresenta i risultati restituiti dall'algoritmo di ricerca sotto forma di dataset ADO.NET
    ''' </summary>
    Public Structure DataSet
        ''' <summary>
        ''' Risultati restituiti dalla ricerca
        ''' </summary>
        Public Dati As System.Data.DataSet
    End Structure

    ''' <summary>
    ''' Statistiche connesse al lavoro svolto dall'algoritmo di ricerca
    ''' </summary>
    Public Structure Statistics
        ''' <summary>
        ''' Contiene la data e l'ora di inizio della ricerca
        ''' </summary>
        Public StartAt As Date
        ''' <summary>
        ''' Contiene la data e l'ora della fine della ricerca
        ''' </summary>
        Public EndAt As Date
        ''' <summary>
        ''' Millisecondi impiegati dalla ricerca
        ''' </summary>
        Public ElapsedMillSeconds As Int64
        ''' <summary>
        ''' Contiene i ticks di sistema all'inizio e alla fine della ricerca
        ''' </summary>
        Friend StartAtTicks As Int64
        Friend EndAtTicks As Int64

        ''' <summary>
        ''' Contiene il numero di risultati trovati
        ''' </summary>
        Public Found As Int32
    End Structure

    ''' <summary>
    ''' Rappresenta informazioni connesse ai risultati della ricerca e alle statistiche
    ''' </summary>
    Public Structure Results
        ''' <summary>
        ''' Informazioni dell'ultima ricerca sotto formato logico
        ''' </summary>
        Public List As List
        ''' <summary>
        ''' Informazioni dell'ultima ricerca sotto formato dataset
        ''' </summary>
        Public DataSet As DataSet
        ''' <summary>
        ''' Informazioni dell'ultima ricerca sotto formato statistico
        ''' </summary>
        Public Statistics As Statistics
        ''' <summary>
        ''' Contiene l'array di risultati
        ''' </summary>
        Public ClassArray As ArrayList
    End Structure
End Namespace
