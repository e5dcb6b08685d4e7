' Answers postal-code searches over a shared list of town records that is loaded once and then
' reused by every search. On the first search, Format fills the Comuni cache through LoadIt and
' UnDoIt, which turns each encoded EN_ field into its plain field. A search runs three passes over
' that cache: towns matched by name, province code or CAP, then localities, then street names.
' Each later pass attaches its hits to a town already in the result or adds that town. The
' combined list is sorted on the requested key and returned as a list, a dataset, an array of flat
' classes, or all three, as the Output setting asks.
#Region " Imports "

Imports JalbeNia.Business.DF_MiniOffice.Types
Imports JalbeNia.Business.DF_MiniOffice.Results
Imports JalbeNia.Business.DF_MiniOffice.Utility
Imports JalbeNia.Business.DF_MiniOffice.Search

#End Region

Namespace DF_MiniOffice.Comuni

    ''' <summary>
    ''' All members are Shared, so the Comuni cache and every search share one copy per application
    ''' domain.
    ''' </summary>
    Public Class CodiciPostali
        Inherits BaseClasses.BaseObject

#Region " Variabili "

        ''' <summary>
        ''' Contiene la lista dei comuni
        ''' </summary>
        Protected Shared Comuni As New List(Of ComuneCodicePostale)

#End Region

#Region " Metodi privati "

        ''' <summary>
        ''' Loads the cache only when it is Nothing or empty, so the first search pays for loading
        ''' and decoding and later calls return at once. The check and the assignment sit inside the
        ''' same lock so that two first searches running together don't both load.
        ''' </summary>
        Private Shared Sub Format()
            Try
                'Formatta solo se la variabile necessita caricamento
                SyncLock Comuni
                    If Comuni Is Nothing OrElse Comuni.Count = 0 Then
                        ' DoIt fetches the stored records and UnDoIt decodes them; the decoded
                        ' list then replaces the empty one.
                        Comuni = UnDoIt(DoIt())
                    End If
                End SyncLock
            Catch ex As Exception
                ' Rethrows the exception to the caller; the handlers in this class add nothing
                ' else.
                Throw ex
            End Try
        End Sub

        Private Shared Function DoIt() As List(Of ComuneCodicePostale)
            Try
                ' The records returned here go straight to UnDoIt, which expects their EN_ fields
                ' to hold the encoded values.
                Return LoadIt(Types.Kind.ComuniCodiciPostali)
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' For each town, calls Decrypt with the shared key and vector on five encoded values: the
        ''' town name, the province name, the region name, each locality CAP and each street name.
        ''' It stores each result in the matching plain field and sets the EN_ field to Nothing. The
        ''' items are changed in place and reused in the returned list, so the input list ends up
        ''' holding the same decoded objects.
        ''' </summary>
        Private Shared Function UnDoIt(ByVal Items As List(Of ComuneCodicePostale)) As List(Of ComuneCodicePostale)
            Try
                'Carica la lista decodificandola
                Dim ret As New List(Of ComuneCodicePostale)
                ' Key and vector are read once per load, not once per field.
                Dim SecretKey As String = get_SecretKey()
                Dim Vector As String = get_Vector()
                For Each item As ComuneCodicePostale In Items
                    'Comune
                    item.Comune = Utility.Prot.Dec.Dec.Decrypt(item.EN_Comune, SecretKey, Vector)
                    ' Clearing each encoded copy after decoding leaves only the plain values in
                    ' the cache.
                    item.EN_Comune = Nothing
                    'Comune.Provincia
                    item.Provincia.Provincia = Utility.Prot.Dec.Dec.Decrypt(item.Provincia.EN_Provincia, SecretKey, Vector)
                    item.Provincia.EN_Provincia = Nothing
                    'Comune.Provincia.Regione
                    item.Provincia.Regione.Regione = Utility.Prot.Dec.Dec.Decrypt(item.Provincia.Regione.EN_Regione, SecretKey, Vector)
                    item.Provincia.Regione.EN_Regione = Nothing
                    'Comuni.Localita
                    Dim loc As New List(Of Localita)
                    ' Only the locality CAP is decoded here; lc.Localita keeps the value it was
                    ' loaded with, and the locality search reads it as is.
                    For Each lc As Localita In item.Localita
                        lc.CAP = Utility.Prot.Dec.Dec.Decrypt(lc.EN_CAP, SecretKey, Vector)
                        lc.EN_CAP = Nothing
                        loc.Add(lc)
                    Next
                    ' The rebuilt list holds the same items in the same order as the original.
                    item.Localita = loc
                    'Comuni.Toponimi
                    Dim top As New List(Of Toponimo)
                    ' Only the street name is decoded here; tp.CAP keeps the value it was loaded
                    ' with, and the street search reads it as is.
                    For Each tp As Toponimo In item.Toponimi
                        tp.Denominazione = Utility.Prot.Dec.Dec.Decrypt(tp.EN_Denominazione, SecretKey, Vector)
                        tp.EN_Denominazione = Nothing
                        top.Add(tp)
                    Next
                    item.Toponimi = top
                    'Aggiunge
                    ret.Add(item)
                Next
                Return ret
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

        ''' <summary>
        ''' Ritorna la data dell'ultimo aggiornamento dei dati
        ''' </summary>
        Public Shared Function get_ReleaseDate() As String
            ' Returns what AggiornamentoDati reports for this data kind; this call does not load
            ' the cache.
            Return AggiornamentoDati(Types.Kind.ComuniCodiciPostali)
        End Function

        ''' <summary>
        ''' Ricerca i comuni ed i codici postali
        ''' </summary>
        ''' <param name="SearchParameters">Parametri di ricerca da usare</param>
        Public Shared Function search(ByVal SearchParameters As Search.Engine) As Results.Results
            Try
                'Ricerche generiche
                Dim ret As Results.Results = Performance.StartSearch
                ' Only the search itself falls between StartSearch and EndSearch. Found is set
                ' before the timer stops, while the list, dataset and class conversions below run
                ' afterwards.
                Dim l_OrderedResults As List(Of ComuneCodicePostale) = searchLocale(SearchParameters)
                ret.Statistics.Found = l_OrderedResults.Count
                ret = Performance.EndSearch(ret)

                'Aggiunta dati per le liste
                If SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.List Then ret.List.ComuniCodiciPostali = l_OrderedResults

                'Aggiunta dati per i dataset
                If SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.Dataset Then
                    'Dataset
                    Dim ds As New System.Data.DataSet
                    ' The plain DataTable is replaced at once by the typed CodiciPostaliDataTable,
                    ' whose columns get_DataRows and duplicate_row fill by name.
                    Dim lt As New DataTable
                    lt = New MiniOffice_DataSet.CodiciPostaliDataTable
                    ' When nothing is found, the empty typed table is still added, so Dati holds
                    ' one table whenever dataset output is asked for.
                    If l_OrderedResults.Count > 0 Then
                        Dim l_rows As List(Of DataRow)
                        For Each item As ComuneCodicePostale In l_OrderedResults
                            ' One town can yield several rows, one per locality and one per
                            ' street. The rows come from lt.NewRow, so they belong to this same
                            ' table and are added to it here.
                            l_rows = get_DataRows(item, lt)
                            For Each rowToAdd As DataRow In l_rows
                                lt.Rows.Add(rowToAdd)
                            Next
                        Next
                    End If
                    ds.Tables.Add(lt)
                    ret.DataSet.Dati = ds
                End If

                'Aggiunta dati per l'array di classi
                If SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciPostali.Output = Types.Search.Kind.ClassArray Then
                    ' Unlike the dataset, ClassArray is left as it was when nothing is found.
                    If l_OrderedResults.Count > 0 Then
                        Dim retA As New ArrayList
                        For Each item As ComuneCodicePostale In l_OrderedResults
                            ' get_DataClassRow loops over each town's Localita and Toponimi lists.
                            ' Towns from the search passes and the demo marker all carry
                            ' non-Nothing lists.
                            retA.Add(get_DataClassRow(item))
                        Next
                        ret.ClassArray = retA
                    End If
                End If

                Return ret

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Runs the town pass, then the locality pass, then the street pass, and sorts the combined
        ''' list. Matching follows CrossSearchCriteria. AllFields starts from True and ANDs each
        ''' filled criterion, so blank criteria let everything through. Any other value starts from
        ''' False and stops at the first filled criterion that matches, so with none filled nothing
        ''' matches. Example: Comune "ro" and Provincia "MI" under AllFields keep only towns
        ''' matching both; under the other mode, a town matching either one is kept.
        ''' </summary>
        Private Shared Function searchLocale(ByVal SearchParameters As Search.Engine) As List(Of ComuneCodicePostale)
            Try
                'Formatta l'oggetto
                Format()

                'Ricerca i dati
                Dim counter As Integer = 0
                Dim ret As New List(Of ComuneCodicePostale)
                For Each item As ComuneCodicePostale In Comuni
                    'Procede con la ricerca
                    Dim result As Boolean = False

                    'Comune
                    If SearchParameters.ComuniCodiciPostali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then
                        ' If only Localita or Toponimo is filled, none of the three tests below
                        ' runs and every town passes this pass.
                        result = True
                        'Ricerca per Comune
                        If SearchParameters.ComuniCodiciPostali.Comune.Length > 0 Then If result Then result = Contains(item.Comune, SearchParameters.ComuniCodiciPostali.Comune, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                        'Ricerca per Provincia
                        If SearchParameters.ComuniCodiciPostali.Provincia.Length > 0 Then If result Then result = Contains(item.Provincia.Sigla, SearchParameters.ComuniCodiciPostali.Provincia, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                        'Ricerca per CAP
                        If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 Then If result Then result = Contains(item.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                    Else
                        ' The result = False guard on each test skips the later fields once one
                        ' has matched.
                        result = False
                        'Ricerca per Comune
                        If SearchParameters.ComuniCodiciPostali.Comune.Length > 0 AndAlso result = False Then result = Contains(item.Comune, SearchParameters.ComuniCodiciPostali.Comune, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                        'Ricerca per Provincia
                        If SearchParameters.ComuniCodiciPostali.Provincia.Length > 0 AndAlso result = False Then result = Contains(item.Provincia.Sigla, SearchParameters.ComuniCodiciPostali.Provincia, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                        'Ricerca per CAP
                        If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 AndAlso result = False Then result = Contains(item.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                    End If

                    'Continua
                    If result Then
                        'Cancella le liste delle localita e dei toponimi
                        item.Localita = New List(Of Localita)
                        ' The town's own lists are replaced with empty ones. It is therefore
                        ' returned without localities or streets unless the later passes attach
                        ' matching ones.
                        item.Toponimi = New List(Of Toponimo)
                        'Conta il risultato trovato
                        counter += 1
                        'Aggiunge se non ha limitazioni
                        If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) >= counter OrElse SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) < 0 Then ret.Add(item)
                        'Gestisce l'eventuale limitazione dei risultati
                        If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) > 0 AndAlso counter >= SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) Then
                            ' The indexer value is the result limit. A negative value means no
                            ' limit. A positive N keeps the first N matches and stops the scan at
                            ' the Nth. Zero adds nothing and never stops the scan. Example: with
                            ' limit 3, matches 1 to 3 are added and the loop exits at the third;
                            ' in demo registration a marker from get_Limited follows, giving four
                            ' entries.
                            If Registration.Registration.isDemo Then
                                ret.Add(get_Limited)
                                Exit For
                            Else
                                ' Outside demo registration the list simply ends at the limit,
                                ' with no marker.
                                Exit For
                            End If
                        End If
                    End If
                Next

                'Ricerca anche le localita
                ret = searchLocaleLocalita(SearchParameters, ret, counter)

                'Ricerca anche i toponimi
                ret = searchLocaleToponimi(SearchParameters, ret, counter)

                'Ritorna l'oggetto
                Return Sort(ret, SearchParameters)

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Sorts by town, province or region name, using Array.Sort on two parallel arrays: the
        ''' names as keys and the ids as items that move with them. Any other Sort value returns the
        ''' list unchanged. Example: keys ("Roma", "Ancona") with ids (7, 3) become ("Ancona",
        ''' "Roma") and (3, 7), so the town with id 3 comes first.
        ''' </summary>
        Private Shared Function Sort(ByVal Items As List(Of ComuneCodicePostale), ByVal SearchParameters As Search.Engine) As List(Of ComuneCodicePostale)
            Try
                'Ordina secondo i parametri
                If Items.Count > 0 Then

                    Dim l_sorts As String() = New String(Items.Count - 1) {}
                    Dim l_values As Integer() = New Integer(Items.Count - 1) {}
                    ' Starts at -1 so that the first increment gives index 0.
                    Dim counter As Integer = -1

                    'Prepara l'array da ordinare
                    For Each item As ComuneCodicePostale In Items
                        counter = counter + 1
                        l_values(counter) = item.id
                        ' The Sort choice is checked for each item, but Case Else returns on the
                        ' very first item, so the arrays are built only for the three named keys.
                        Select Case SearchParameters.ComuniCodiciPostali.Sort
                            Case Parameters.ComuniCodiciPostali.SortBy.Comune
                                l_sorts(counter) = item.Comune
                            Case Parameters.ComuniCodiciPostali.SortBy.Provincia
                                l_sorts(counter) = item.Provincia.Provincia
                            Case Parameters.ComuniCodiciPostali.SortBy.Regione
                                l_sorts(counter) = item.Provincia.Regione.Regione
                            Case Else
                                'Ordinamento per difetto
                                Return Items
                        End Select
                    Next

                    'Ricostruisce la lista degli elementi ricercati a partire dai parametri di ordinamento
                    Dim ret As New List(Of ComuneCodicePostale)
                    ' Array.Sort uses the default string comparison on the keys, and a Nothing key
                    ' sorts before any text.
                    Array.Sort(l_sorts, l_values)

                    'Salva gli elementi ordinati
                    For Each item As Integer In l_values
                        ' Each sorted id is matched to the first remaining item with that id,
                        ' which is then removed from Items. Two results sharing an id are
                        ' therefore each emitted once. As a side effect, the caller's list is
                        ' emptied by the time ret is complete.
                        For Each resultItem As ComuneCodicePostale In Items
                            If resultItem.id = item Then
                                ret.Add(resultItem)
                                Items.Remove(resultItem)
                                Exit For
                            End If
                        Next
                    Next

                    'Ritorna i risultati ordinati
                    Return ret
                Else
                    'Ordinamento per difetto
                    Return Items
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Scans every street of every cached town, testing the street name and CAP with the same
        ''' AllFields or any-field rules as the town pass. Each hit is attached to its town, matched
        ''' by idOriginale = idOriginaleComune. The lookup tries MyList first, then the towns this
        ''' pass has already collected, and last the cache. TopCounter is passed ByVal as the town
        ''' pass count, so increments made in the locality pass do not carry over here.
        ''' </summary>
        Private Shared Function searchLocaleToponimi(ByVal SearchParameters As Search.Engine, ByVal MyList As List(Of ComuneCodicePostale), ByVal TopCounter As Integer) As List(Of ComuneCodicePostale)
            Try
                ' Towns first reached through a street are collected here and joined to MyList
                ' only after the scan.
                Dim ToAdd As New List(Of ComuneCodicePostale)
                'Ricerca per toponimi
                For Each item As ComuneCodicePostale In Comuni
                    If item.Toponimi IsNot Nothing AndAlso item.Toponimi.Count > 0 Then
                        For Each tp As Toponimo In item.Toponimi
                            'Procede alla ricerca specifica
                            Dim result As Boolean = False
                            If SearchParameters.ComuniCodiciPostali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then
                                result = True
                                'Ricerca per Toponimo
                                If SearchParameters.ComuniCodiciPostali.Toponimo.Length > 0 Then If result Then result = Contains(tp.Denominazione, SearchParameters.ComuniCodiciPostali.Toponimo, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                                'Ricerca per CAP
                                If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 Then If result Then result = Contains(tp.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                            Else
                                result = False
                                'Ricerca per Toponimo
                                If SearchParameters.ComuniCodiciPostali.Toponimo.Length > 0 AndAlso result = False Then result = Contains(tp.Denominazione, SearchParameters.ComuniCodiciPostali.Toponimo, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                                'Ricerca per CAP
                                If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 AndAlso result = False Then result = Contains(tp.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                            End If
                            If result Then
                                'Continua
                                Dim ToponimoToAdd As New List(Of Toponimo)
                                TopCounter += 1
                                ' Same limit rule as the town pass, counted on from TopCounter.
                                ' Example: limit 5 with TopCounter 2 on entry adds hits 3, 4 and
                                ' 5. Hit 5 also adds the get_LimitedToponimo marker in any
                                ' registration mode. Later hits are dropped, but the scan
                                ' continues.
                                If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) >= TopCounter OrElse SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) < 0 Then ToponimoToAdd.Add(tp)
                                If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) > 0 AndAlso TopCounter = SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) Then ToponimoToAdd.Add(get_LimitedToponimo())
                                ' A hit beyond the limit leaves the list empty and moves on to the
                                ' next street.
                                If ToponimoToAdd.Count = 0 Then Continue For
                                'Aggiunge il toponimo ad un comune esistente
                                Dim comuneInserito As Boolean = False
                                For Each itemX As ComuneCodicePostale In MyList
                                    If itemX.idOriginale = tp.idOriginaleComune Then
                                        ' AddRange appends to the town's current street list,
                                        ' which the town pass emptied for any town it matched.
                                        itemX.Toponimi.AddRange(ToponimoToAdd)
                                        comuneInserito = True
                                        Exit For
                                    End If
                                Next
                                ' Checked only when the town is not yet in MyList, so a town
                                ' collected earlier in this pass gathers all its matching streets
                                ' in one entry.
                                If comuneInserito = False Then
                                    For Each itemX As ComuneCodicePostale In ToAdd
                                        If itemX.idOriginale = tp.idOriginaleComune Then
                                            itemX.Toponimi.AddRange(ToponimoToAdd)
                                            comuneInserito = True
                                            Exit For
                                        End If
                                    Next
                                    If comuneInserito = False Then
                                        For Each itemX As ComuneCodicePostale In Comuni
                                            If itemX.idOriginale = tp.idOriginaleComune Then
                                                Dim objY As ComuneCodicePostale = itemX
                                                ' The cached town's street and locality lists are
                                                ' replaced, so the town is added carrying only the
                                                ' matched streets and no localities.
                                                objY.Toponimi = New List(Of Toponimo)
                                                objY.Toponimi.Clear()
                                                objY.Toponimi.AddRange(ToponimoToAdd)
                                                objY.Localita = New List(Of Localita)
                                                ToAdd.Add(objY)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next

                'Aggiunge gli elementi incontrati nella ricerca
                For Each item As ComuneCodicePostale In ToAdd
                    ' Appended towns go at the end; Sort decides the final order afterwards.
                    MyList.Add(item)
                Next

                'Ritorna l'elenco
                Return MyList

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Does for localities what the street pass does for streets, testing the locality name and
        ''' CAP and attaching each hit to its town. It runs before the street pass, so the towns it
        ''' appends to MyList are found by the street pass's first lookup. Its TopCounter also
        ''' starts from the town pass count.
        ''' </summary>
        Private Shared Function searchLocaleLocalita(ByVal SearchParameters As Search.Engine, ByVal MyList As List(Of ComuneCodicePostale), ByVal TopCounter As Integer) As List(Of ComuneCodicePostale)
            Try
                Dim ToAdd As New List(Of ComuneCodicePostale)
                'Ricerca per localita
                For Each item As ComuneCodicePostale In Comuni
                    If item.Localita IsNot Nothing AndAlso item.Localita.Count > 0 Then
                        For Each lc As Localita In item.Localita
                            'Procede alla ricerca specifica
                            Dim result As Boolean = False
                            If SearchParameters.ComuniCodiciPostali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then
                                result = True
                                'Ricerca per Localita
                                If SearchParameters.ComuniCodiciPostali.Localita.Length > 0 Then If result Then result = Contains(lc.Localita, SearchParameters.ComuniCodiciPostali.Localita, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                                'Ricerca per CAP
                                If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 Then If result Then result = Contains(lc.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                            Else
                                result = False
                                'Ricerca per Localita
                                If SearchParameters.ComuniCodiciPostali.Localita.Length > 0 AndAlso result = False Then result = Contains(lc.Localita, SearchParameters.ComuniCodiciPostali.Localita, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                                'Ricerca per CAP
                                If SearchParameters.ComuniCodiciPostali.CAP.Length > 0 AndAlso result = False Then result = Contains(lc.CAP, SearchParameters.ComuniCodiciPostali.CAP, SearchParameters.ComuniCodiciPostali.WordsCriteria)
                            End If
                            'Continua
                            If result Then
                                'Continua
                                Dim LocalitaToAdd As New List(Of Localita)
                                TopCounter += 1
                                ' Same limit rule as the town pass. When TopCounter reaches a
                                ' positive limit exactly, the get_LimitedLocalita marker is added
                                ' in any registration mode.
                                If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) >= TopCounter OrElse SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) < 0 Then LocalitaToAdd.Add(lc)
                                If SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) > 0 AndAlso TopCounter = SearchParameters.ComuniCodiciPostali(Types.Kind.ComuniCodiciPostali) Then LocalitaToAdd.Add(get_LimitedLocalita())
                                ' A hit beyond the limit adds nothing and moves on to the next
                                ' locality.
                                If LocalitaToAdd.Count = 0 Then Continue For
                                'Aggiunge la localita ad un comune esistente
                                Dim comuneInserito As Boolean = False
                                For Each itemX As ComuneCodicePostale In MyList
                                    If itemX.idOriginale = lc.idOriginaleComune Then
                                        ' A town matched in the town pass, whose lists were
                                        ' emptied there, receives its matching localities here.
                                        itemX.Localita.AddRange(LocalitaToAdd)
                                        comuneInserito = True
                                        Exit For
                                    End If
                                Next
                                If comuneInserito = False Then
                                    ' Checked only when the town is not yet in MyList, so later
                                    ' hits for a town collected in this pass join the same entry.
                                    For Each itemX As ComuneCodicePostale In ToAdd
                                        If itemX.idOriginale = lc.idOriginaleComune Then
                                            itemX.Localita.AddRange(LocalitaToAdd)
                                            comuneInserito = True
                                            Exit For
                                        End If
                                    Next
                                    If comuneInserito = False Then
                                        For Each itemX As ComuneCodicePostale In Comuni
                                            If itemX.idOriginale = lc.idOriginaleComune Then
                                                Dim objY As ComuneCodicePostale = itemX
                                                ' New lists replace the town's full locality and
                                                ' street lists, so a town added through this pass
                                                ' shows only the localities that matched.
                                                objY.Localita = New List(Of Localita)
                                                objY.Toponimi = New List(Of Toponimo)
                                                objY.Localita.AddRange(LocalitaToAdd)
                                                ToAdd.Add(objY)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next

                'Aggiunge gli elementi incontrati nella ricerca
                For Each item As ComuneCodicePostale In ToAdd
                    ' Appended towns go at the end; Sort decides the final order afterwards.
                    MyList.Add(item)
                Next

                'Ritorna l'elenco
                Return MyList

            Catch ex As Exception
                Throw ex
            End Try
        End Function

#Region " Elementi limitati "

        ''' <summary>
        ''' Marker street with the limited message as both name and CAP, added by the street pass
        ''' when its count reaches the limit.
        ''' </summary>
        Private Shared Function get_LimitedToponimo() As Toponimo
            Return New Toponimo With { _
            .CAP = FunctionsShared.get_LimitedMessage, _
            .Denominazione = FunctionsShared.get_LimitedMessage}
        End Function

        ''' <summary>
        ''' Marker locality with the limited message as both name and CAP, added by the locality
        ''' pass when its count reaches the limit.
        ''' </summary>
        Private Shared Function get_LimitedLocalita() As Localita
            Return New Localita With { _
            .CAP = FunctionsShared.get_LimitedMessage, _
            .Localita = FunctionsShared.get_LimitedMessage}
        End Function

        ''' <summary>
        ''' Demo-mode marker town. Its empty lists let get_DataRows emit a single bare row for it
        ''' and let get_DataClassRow loop without meeting Nothing.
        ''' </summary>
        Private Shared Function get_Limited() As ComuneCodicePostale
            Return New ComuneCodicePostale With { _
            .CAP = FunctionsShared.get_LimitedMessage, _
            .Comune = FunctionsShared.get_LimitedMessage, _
            .Provincia = get_LimitedProvincia(), _
            .Localita = New List(Of Localita), _
            .Toponimi = New List(Of Toponimo)}
        End Function

        ''' <summary>
        ''' Gives the marker a full province and region chain, so Sort and the conversions can read
        ''' item.Provincia.Regione on it like any real record.
        ''' </summary>
        Private Shared Function get_LimitedProvincia() As Provincia
            Return New Provincia With { _
            .idOriginale = -1, _
            .Provincia = FunctionsShared.get_LimitedMessage, _
            .Sigla = FunctionsShared.get_LimitedMessage, _
            .Regione = get_LimitedRegione()}
        End Function

        ''' <summary>
        ''' The marker region uses -1 as idOriginale and the limited message as its name.
        ''' </summary>
        Private Shared Function get_LimitedRegione() As Regione
            Return New Regione With { _
            .idOriginale = -1, _
            .Regione = FunctionsShared.get_LimitedMessage}
        End Function

#End Region

#Region " Modulo per dataset "

        ''' <summary>
        ''' Esegue il duplicamento di una linea del dataset
        ''' </summary>
        Private Shared Function duplicate_row(ByVal RowToDuplicate As DataRow, ByVal lt As DataTable) As DataRow
            ' Copies all ten columns by name into a new row of lt. A column added to the table
            ' must be copied here as well, or duplicated rows leave it at its default.
            Dim ret As DataRow = lt.NewRow
            ret.Item("id") = RowToDuplicate("id")
            ret.Item("comune") = RowToDuplicate("comune")
            ret.Item("cap") = RowToDuplicate("cap")
            ret.Item("provincia") = RowToDuplicate("provincia")
            ret.Item("provinciaSigla") = RowToDuplicate("provinciaSigla")
            ret.Item("provinciaRegione") = RowToDuplicate("provinciaRegione")
            ret.Item("localita") = RowToDuplicate("localita")
            ret.Item("localitaCap") = RowToDuplicate("localitaCap")
            ret.Item("toponimoDenominazione") = RowToDuplicate("toponimoDenominazione")
            ret.Item("toponimoCap") = RowToDuplicate("toponimoCap")
            Return ret
        End Function

        ''' <summary>
        ''' Builds a base row holding the town, CAP, province, province code and region, with blank
        ''' locality and street columns. The base row is returned only when the town has no
        ''' localities and no streets. Otherwise the method returns one copy per locality, then one
        ''' copy per street, each filling only its own pair of columns. Example: a town with two
        ''' localities and one street gives three rows and no bare row. Rows are not added to lt
        ''' here; the caller adds them.
        ''' </summary>
        Friend Shared Function get_DataRows(ByVal item As ComuneCodicePostale, ByVal lt As DataTable) As List(Of DataRow)
            Try
                Dim ret As New List(Of DataRow)
                'Modalita base
                Dim toInsert As DataRow = lt.NewRow
                toInsert.Item("id") = item.id
                toInsert.Item("comune") = convert_ToStringEmpty(item.Comune)
                toInsert.Item("cap") = convert_ToStringEmpty(item.CAP)
                toInsert.Item("provincia") = convert_ToStringEmpty(item.Provincia.Provincia)
                toInsert.Item("provinciaSigla") = convert_ToStringEmpty(item.Provincia.Sigla)
                toInsert.Item("provinciaRegione") = convert_ToStringEmpty(item.Provincia.Regione.Regione)
                toInsert.Item("localita") = String.Empty
                toInsert.Item("localitaCap") = String.Empty
                toInsert.Item("toponimoDenominazione") = String.Empty
                toInsert.Item("toponimoCap") = String.Empty
                Dim canAdd As Boolean = True
                If item.Localita IsNot Nothing AndAlso item.Localita.Count > 0 Then canAdd = False
                If item.Toponimi IsNot Nothing AndAlso item.Toponimi.Count > 0 Then canAdd = False
                If canAdd Then ret.Add(toInsert)
                'Aggiunge per ogni localita
                If item.Localita IsNot Nothing Then
                    For Each lc As Localita In item.Localita
                        Dim toInsertX As DataRow = lt.NewRow
                        ' Each returned row must be a separate DataRow, so the base row is copied
                        ' rather than reused.
                        toInsertX = duplicate_row(toInsert, lt)
                        toInsertX.Item("localita") = convert_ToStringEmpty(lc.Localita)
                        toInsertX.Item("localitaCap") = convert_ToStringEmpty(lc.CAP)
                        ret.Add(toInsertX)
                    Next
                End If
                'Aggiunge per ogni toponimo
                If item.Toponimi IsNot Nothing Then
                    For Each top As Toponimo In item.Toponimi
                        Dim toInsertX As DataRow = lt.NewRow
                        toInsertX = duplicate_row(toInsert, lt)
                        toInsertX.Item("toponimoDenominazione") = convert_ToStringEmpty(top.Denominazione)
                        toInsertX.Item("toponimoCap") = convert_ToStringEmpty(top.CAP)
                        ret.Add(toInsertX)
                    Next
                End If
                Return ret
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

#Region " Modulo Classi "

        ''' <summary>
        ''' Copies the town into the ClassArray shape, converting its province, region, localities
        ''' and streets through the helpers below. item.Localita and item.Toponimi must not be
        ''' Nothing, because the helpers loop over them with For Each.
        ''' </summary>
        Private Shared Function get_DataClassRow(ByVal item As ComuneCodicePostale) As ClassArray.ComuniCodiciPostali

            Dim ret As New ClassArray.ComuniCodiciPostali
            Try
                ret.CAP = item.CAP
                ret.Comune = item.Comune
                ret.Provincia = get_DataClassRow_Provincia(item.Provincia)
                ret.Localita = get_DataClassRow_Localita(item.Localita)
                ret.Toponimo = get_DataClassRow_Toponimi(item.Toponimi)
                ret.id = item.id
            Catch ex As Exception
                Throw ex
            End Try
            Return ret
        End Function

        ''' <summary>
        ''' Maps each street to a ClassArray.Toponimo, keeping the list order.
        ''' </summary>
        Private Shared Function get_DataClassRow_Toponimi(ByVal items As List(Of Toponimo)) As ArrayList
            Try
                Dim ret As New ArrayList
                For Each item As Toponimo In items
                    Dim toAdd As New ClassArray.Toponimo
                    toAdd.CAP = item.CAP
                    toAdd.Denominazione = item.Denominazione
                    toAdd.id = item.id
                    ret.Add(toAdd)
                Next
                Return ret
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Maps each locality to a ClassArray.Localita, keeping the list order.
        ''' </summary>
        Private Shared Function get_DataClassRow_Localita(ByVal items As List(Of Localita)) As ArrayList
            Try
                Dim ret As New ArrayList
                For Each item As Localita In items
                    Dim toAdd As New ClassArray.Localita
                    toAdd.CAP = item.CAP
                    toAdd.Localita = item.Localita
                    toAdd.id = item.id
                    ret.Add(toAdd)
                Next
                Return ret
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' item and item.Regione must be set, since their fields are read directly.
        ''' </summary>
        Private Shared Function get_DataClassRow_Provincia(ByVal item As Provincia) As ClassArray.Provincia
            Dim ret As New ClassArray.Provincia
            Try
                ret.Provincia = item.Provincia
                ret.Regione = get_DataClassRow_Regione(item.Regione)
                ret.Sigla = item.Sigla
                ret.id = item.id
            Catch ex As Exception
                Throw ex
            End Try
            Return ret
        End Function

        Private Shared Function get_DataClassRow_Regione(ByVal item As Regione) As ClassArray.Regione
            Dim ret As New ClassArray.Regione
            Try
                ret.Regione = item.Regione
                ret.id = item.id
            Catch ex As Exception
                Throw ex
            End Try
            Return ret
        End Function

#End Region

    End Class

End Namespace
