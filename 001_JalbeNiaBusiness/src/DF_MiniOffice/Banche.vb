' Serves searches over bank records (ABI, CAB, branch, address, city, province) that are loaded
' once from an embedded resource and cached in the shared m_Table. The public search method calls
' searchLocale. searchLocale first runs Format to load and decode the table on first use, then
' filters each record with FunctionsShared.Contains, caps the count by the Top setting and passes
' the hits to Sort. search times that work and packages the sorted list as a typed list, a DataSet
' built through get_DataRow, an ArrayList built through get_DataClassRow, or all three, depending
' on the requested output kind.
Option Strict On
Option Explicit On

Imports JalbeNia.Business.DF_MiniOffice.Types
Imports JalbeNia.Business.DF_MiniOffice.Types.Search

Namespace DF_MiniOffice

    ''' -----------------------------------------------------------------------------
    ''' Project	 : JalbeNia.Business.DF_MiniOffice
    ''' Namespace: JalbeNia.Business.DF_MiniOffice
    ''' Class	 : Banche
    ''' 
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Banche
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------

    Public Class Banche
        Inherits BaseClasses.BaseObject

#Region " Member "

        ''' <summary>
        ''' Shared cache of decoded records for the whole process. It starts as an empty list, so
        ''' the first search makes Format fill it, and later searches reuse it without reloading.
        ''' </summary>
        Protected Shared m_Table As New List(Of Banca)

#End Region

#Region " Metodi "

        ''' <summary>
        ''' Elaborazione
        ''' </summary>
        ''' <remarks></remarks>
        Private Shared Sub Format()
            Try
                ' Loads only when the cache is missing or empty, so a resource that deserializes
                ' to zero rows would be reloaded on every search.
                If m_Table Is Nothing OrElse m_Table.Count = 0 Then
                    ' DoIt must deserialize before UnDoIt decodes, and the decoded list replaces
                    ' the cache in a single assignment.
                    m_Table = UnDoIt(DoIt())
                End If
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' Decripta gli elementi caricati
        ''' </summary>
        ''' <param name="Items"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function UnDoIt(ByVal Items As List(Of Banca)) As List(Of Banca)
            Try
                Dim g As New List(Of Banca)
                ' The key and vector are fetched once and reused for every record in the loop.
                Dim SecretKey As String = FunctionsShared.get_SecretKey()
                Dim Vector As String = FunctionsShared.get_Vector()

                For Each mc As Banca In Items
                    ' Only Istituto is stored encoded; the decoded text is written back onto the
                    ' same deserialized object.
                    mc.Istituto = Utility.Prot.Dec.Dec.Decrypt(mc.EN_Istituto, SecretKey, Vector)
                    ' Clearing the encoded copy leaves each cached record with just the decoded
                    ' value.
                    mc.EN_Istituto = Nothing
                    g.Add(mc)
                Next

                Return g
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Richiama l'oggetto serializzato
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function DoIt() As List(Of Banca)
            Try
                ' Reads the Banche resource through FunctionsShared.LoadIt; the cast throws if the
                ' deserialized object is not a List(Of Banca).
                Return CType(FunctionsShared.LoadIt(Types.Kind.Banche), List(Of Banca))
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Effettua la ricerca
        ''' </summary>
        ''' <param name="SearchParameters"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function search(ByVal SearchParameters As Search.Engine) As Results.Results
            Try
                ' Timing starts before filtering so the statistics cover the search itself.
                Dim InternalResults As Results.Results = DF_MiniOffice.Search.Performance.StartSearch()
                Dim l As List(Of Banca) = searchLocale(SearchParameters)

                ' Found counts the returned rows, which in demo mode include the placeholder
                ' limitation row appended by searchLocale.
                InternalResults.Statistics.Found = l.Count

                '-- Fine della Ricerca
                InternalResults = DF_MiniOffice.Search.Performance.EndSearch(InternalResults)

                ' EndSearch has already run, so building the outputs below is not timed. Each
                ' output is produced when its own kind or All is requested.
                If SearchParameters.Banche.Output = Types.Search.Kind.All OrElse SearchParameters.Banche.Output = Types.Search.Kind.List Then
                    InternalResults.List.Banche = l
                End If
                If SearchParameters.Banche.Output = Types.Search.Kind.All OrElse SearchParameters.Banche.Output = Types.Search.Kind.Dataset Then
                    Dim IternalDS As DataSet = New DataSet()
                    Dim lt As DataTable = New DataTable()
                    ' The typed BancheDataTable supplies the columns that get_DataRow fills by
                    ' name; with no hits the DataSet still carries one empty table.
                    lt = New MiniOffice_DataSet.BancheDataTable
                    If l.Count > 0 Then
                        For Each mc As Banca In l
                            lt.Rows.Add(get_DataRow(mc, lt))
                        Next
                    End If
                    IternalDS.Tables.Add(lt)
                    InternalResults.DataSet.Dati = IternalDS
                End If
                If SearchParameters.Banche.Output = Types.Search.Kind.All OrElse SearchParameters.Banche.Output = Types.Search.Kind.ClassArray Then
                    ' ClassArray is left unset when nothing matched, whereas List and DataSet are
                    ' assigned even for an empty result.
                    If l.Count > 0 Then
                        Dim oc As New ArrayList()
                        For Each mc As Banca In l
                            oc.Add(get_DataClassRow(mc))
                        Next
                        InternalResults.ClassArray = oc
                    End If
                End If

                Return InternalResults
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Gestisce la Ricerca interna
        ''' </summary>
        ''' <param name="SearchParameters"></param>
        ''' <returns></returns>
        ''' <remarks>
        ''' </remarks>
        Private Shared Function searchLocale(ByVal SearchParameters As Search.Engine) As List(Of Banca)
            Try
                ' Must run first so m_Table holds decoded rows before the loop reads it.
                Format()

                Dim m_Counter As Int32 = 0
                Dim results As New List(Of Banca)

                For Each mc As Banca In m_Table
                    Dim match As Boolean

                    ' AllFields needs every non-empty criterion to match: match starts True and
                    ' each check can only turn it False. If every criterion is empty, every record
                    ' matches.
                    If (SearchParameters.Banche.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields) Then
                        match = True
                        If SearchParameters.Banche.ABI.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.ABI, SearchParameters.Banche.ABI, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.CAB.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.CAB, SearchParameters.Banche.CAB, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.CAP.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.CAP, SearchParameters.Banche.CAP, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Citta.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.Citta, SearchParameters.Banche.Citta, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Filiale.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.Filiale, SearchParameters.Banche.Filiale, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Indirizzo.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.Indirizzo, SearchParameters.Banche.Indirizzo, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Istituto.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.Istituto, SearchParameters.Banche.Istituto, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Provincia.Length > 0 Then
                            If match Then match = FunctionsShared.Contains(mc.Provincia, SearchParameters.Banche.Provincia, SearchParameters.Banche.WordsCriteria)
                        End If
                    Else
                        ' Otherwise one non-empty criterion is enough: match starts False and the
                        ' remaining checks are skipped once one succeeds. If every criterion is
                        ' empty, no record matches.
                        match = False
                        If SearchParameters.Banche.ABI.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.ABI, SearchParameters.Banche.ABI, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.CAB.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.CAB, SearchParameters.Banche.CAB, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.CAP.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.CAP, SearchParameters.Banche.CAP, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Citta.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.Citta, SearchParameters.Banche.Citta, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Filiale.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.Filiale, SearchParameters.Banche.Filiale, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Indirizzo.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.Indirizzo, SearchParameters.Banche.Indirizzo, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Istituto.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.Istituto, SearchParameters.Banche.Istituto, SearchParameters.Banche.WordsCriteria)
                        End If
                        If SearchParameters.Banche.Provincia.Length > 0 AndAlso Not match Then
                            match = FunctionsShared.Contains(mc.Provincia, SearchParameters.Banche.Provincia, SearchParameters.Banche.WordsCriteria)
                        End If
                    End If

                    If match Then
                        ' The counter advances once per match. A record is kept while the counter
                        ' is within Top, or always when Top is negative. Example with Top 3:
                        ' matches one to three are kept and the loop stops at the third. With Top
                        ' 0 nothing is kept, yet the scan runs to the end.
                        m_Counter += 1
                        ' se non limito i risultati
                        If SearchParameters.Banche.Top(Types.Kind.Banche) >= m_Counter OrElse SearchParameters.Banche.Top(Types.Kind.Banche) < 0 Then results.Add(mc)
                        ' se limito i risultati
                        If SearchParameters.Banche.Top(Types.Kind.Banche) > 0 AndAlso m_Counter >= SearchParameters.Banche.Top(Types.Kind.Banche) Then
                            ' In demo mode the get_Limited placeholder is appended after the
                            ' capped rows, so the result holds Top plus one entries. Otherwise the
                            ' loop just stops.
                            If Registration.Registration.isDemo() Then
                                results.Add(get_Limited)
                                Exit For
                            Else
                                Exit For
                            End If
                        End If

                    End If
                Next

                ' Sorting happens after capping, so Top picks the first matches in table order,
                ' not in sorted order; a demo placeholder is sorted like any other row.
                Return Sort(results, SearchParameters)
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Gestisce le Ricerche
        ''' </summary>
        ''' <param name="Items"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function Sort(ByVal Items As List(Of Banca), ByVal SearchParameters As Search.Engine) As List(Of Banca)
            Try

                ' se occorre un qualche criterio di ordinamento dei dati ...
                If Items.Count > 0 Then
                    ' Parallel arrays: names act as sort keys, and record ids are the values that
                    ' Array.Sort reorders along with them.
                    Dim NomiOrdinati(Items.Count - 1) As String
                    Dim IndiciOrdinati(Items.Count - 1) As Int32
                    Dim i As Int32 = -1

                    For Each mc As Banca In Items
                        i += 1
                        IndiciOrdinati(i) = mc.id
                        ' The sort field is checked per record; any SortBy value other than the
                        ' three handled returns Items unsorted at the first record.
                        Select Case SearchParameters.Banche.Sort
                            Case DF_MiniOffice.Search.Parameters.Banche.SortBy.Istituto
                                NomiOrdinati(i) = mc.Istituto
                            Case DF_MiniOffice.Search.Parameters.Banche.SortBy.Citta
                                NomiOrdinati(i) = mc.Citta
                            Case DF_MiniOffice.Search.Parameters.Banche.SortBy.Provincia
                                NomiOrdinati(i) = mc.Provincia
                            Case Else
                                Return Items
                        End Select
                    Next
                    ' Array.Sort below uses the default culture-aware string comparison, so names
                    ' that are Nothing sort before all others.
                    Dim results As New List(Of Banca)

                    ' chiamata allo Sort specifico. Ordina di conseguenza 
                    ' gli Indici e i Nomi
                    Array.Sort(NomiOrdinati, IndiciOrdinati)

                    ' caricaqui i risultati ...
                    For Each mc As Int32 In IndiciOrdinati
                        ' Each sorted id is mapped back by a linear scan that removes the found
                        ' record, so a repeated id takes the next record with that id. Example:
                        ' names B, A with ids 7, 3 sort to A, B with ids 3, 7, giving those
                        ' records in that order. The scan empties Items, and its cost grows with
                        ' the square of the result count.
                        For Each mx As Banca In Items
                            If mx.id = mc Then
                                results.Add(mx)
                                Items.Remove(mx)
                                Exit For
                            End If
                        Next
                    Next

                    ' infine ...
                    Return results

                Else

                    ' An empty list is returned unchanged.
                    Return Items

                End If

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Builds the demo placeholder: every text field carries
        ''' FunctionsShared.get_LimitedMessage, while id is not set here.
        ''' </summary>
        Private Shared Function get_Limited() As Banca
            Return New Banca() With {.ABI = FunctionsShared.get_LimitedMessage, .CAB = FunctionsShared.get_LimitedMessage, .CAP = FunctionsShared.get_LimitedMessage, .CinABI = FunctionsShared.get_LimitedMessage, .Citta = FunctionsShared.get_LimitedMessage, .Filiale = FunctionsShared.get_LimitedMessage, .Indirizzo = FunctionsShared.get_LimitedMessage, .Istituto = FunctionsShared.get_LimitedMessage, .Localita = FunctionsShared.get_LimitedMessage, .Provincia = FunctionsShared.get_LimitedMessage}
        End Function

        ''' <summary>
        ''' Indica la data di rilascio dell'ultima raccolta dati effettuata
        ''' </summary>
        ''' <returns>String</returns>
        ''' <remarks>
        ''' </remarks>

        Public Shared Function get_ReleaseDate() As String
            ' Returns the fixed update text for the Banche kind from
            ' FunctionsShared.AggiornamentoDati.
            Return FunctionsShared.AggiornamentoDati(Types.Kind.Banche)
        End Function

        ''' <summary>
        ''' Fills a new row of the given table without adding it; the caller adds it. Column names
        ''' must match the BancheDataTable schema, and text values that are Nothing become empty
        ''' strings.
        ''' </summary>
        Friend Shared Function get_DataRow(ByVal item As Banca, ByVal lt As DataTable) As DataRow
            Dim dataRow As DataRow = Nothing

            Try
                dataRow = lt.NewRow()

                dataRow("id") = item.id
                dataRow("abi") = FunctionsShared.convert_ToStringEmpty(item.ABI)
                dataRow("cab") = FunctionsShared.convert_ToStringEmpty(item.CAB)
                dataRow("cinAbi") = FunctionsShared.convert_ToStringEmpty(item.CinABI)
                dataRow("istituto") = FunctionsShared.convert_ToStringEmpty(item.Istituto)
                dataRow("filiale") = FunctionsShared.convert_ToStringEmpty(item.Filiale)
                dataRow("indirizzo") = FunctionsShared.convert_ToStringEmpty(item.Indirizzo)
                dataRow("citta") = FunctionsShared.convert_ToStringEmpty(item.Citta)
                dataRow("localita") = FunctionsShared.convert_ToStringEmpty(item.Localita)
                dataRow("provincia") = FunctionsShared.convert_ToStringEmpty(item.Provincia)
                dataRow("cap") = FunctionsShared.convert_ToStringEmpty(item.CAP)

            Catch ex As Exception
                Throw ex
            End Try

            Return dataRow
        End Function

        ''' <summary>
        ''' Copies the record into the class-array shape field by field. Unlike get_DataRow, values
        ''' that are Nothing are copied as Nothing.
        ''' </summary>
        Private Shared Function get_DataClassRow(ByVal item As Banca) As Results.ClassArray.Banche
            Dim dataRow As New Results.ClassArray.Banche

            Try
                dataRow.ABI = item.ABI
                dataRow.CAB = item.CAB
                dataRow.CAP = item.CAP
                dataRow.CinABI = item.CinABI
                dataRow.Citta = item.Citta
                dataRow.Filiale = item.Filiale
                dataRow.id = item.id
                dataRow.Indirizzo = item.Indirizzo
                dataRow.Istituto = item.Istituto
                dataRow.Localita = item.Localita
                dataRow.Provincia = item.Provincia
            Catch ex As Exception
                Throw ex
            End Try

            Return dataRow
        End Function

#End Region

    End Class

End Namespace
