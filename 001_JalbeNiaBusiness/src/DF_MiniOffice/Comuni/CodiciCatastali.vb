' Provides a searchable in-memory list of ComuneCodiceCatastale records. On the first search the
' stored records are loaded, each Comune value is decrypted, and the result is cached in _items
' for every later call. search times a call to searchLocale, which filters the cached records by
' the Comune, Provincia, ProvinciaEstesa, Territoriale and Urbano criteria, applies the result
' cap, and passes the matches to Sort. The sorted list is then returned as a plain list, as a
' DataSet table, as an ArrayList of result-class rows, or in all three forms, depending on the
' requested output kind. Format must run before any read of _items, and searchLocale makes that
' call.
Imports JalbeNia.Business.DF_MiniOffice.Utility.Prot

Namespace DF_MiniOffice.Comuni

    Public Class CodiciCatastali
        Inherits BaseClasses.BaseObject

#Region "Private Variables"

        ''' <summary>
        ''' Shared cache of decrypted records for the whole process; it stays empty until Format
        ''' fills it, and Format refills it only while it is empty.
        ''' </summary>
        Protected Shared _items As New List(Of Types.ComuneCodiceCatastale)

#End Region

#Region "IO"

        ''' <summary>
        ''' Fills _items lazily: the lock and the empty check let later callers reuse the cached
        ''' list, while a load that returns nothing leaves it empty so the next call tries again.
        ''' </summary>
        Private Shared Sub Format()
            Try
                SyncLock _items
                    If _items Is Nothing OrElse _items.Count = 0 Then
                        ' DoIt loads the stored records and UnDoIt decrypts them; the decrypted
                        ' Comune value does not exist until UnDoIt has run.
                        _items = UnDoIt(DoIt())
                    End If
                End SyncLock
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        Private Shared Function DoIt() As List(Of Types.ComuneCodiceCatastale)
            Try
                ' Returns the raw records for the ComuniCodiceCatastali kind, with Comune still
                ' held encrypted in EN_Comune.
                Return FunctionsShared.LoadIt(Types.Kind.ComuniCodiceCatastali)
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Decrypts each record's EN_Comune into Comune using the key and vector fetched once
        ''' before the loop, then clears EN_Comune; the returned list keeps the input order.
        ''' </summary>
        Private Shared Function UnDoIt(ByVal Items As List(Of Types.ComuneCodiceCatastale)) As List(Of Types.ComuneCodiceCatastale)
            Try
                Dim lt As New List(Of Types.ComuneCodiceCatastale)
                Dim SecretKey As String = FunctionsShared.get_SecretKey()
                Dim Vector As String = FunctionsShared.get_Vector()

                For Each dato As Types.ComuneCodiceCatastale In Items
                    dato.Comune = Dec.Dec.Decrypt(dato.EN_Comune, SecretKey, Vector)
                    dato.EN_Comune = Nothing
                    lt.Add(dato)
                Next

                Return lt
            Catch ex As Exception
                Throw ex
            End Try
        End Function

#End Region

#Region "Search"

        ''' <summary>
        ''' Wraps searchLocale between StartSearch and EndSearch, so the timed span covers filtering
        ''' and sorting but not the output conversion below.
        ''' </summary>
        Public Shared Function search(ByVal SearchParameters As Search.Engine) As Results.Results
            Try

                'starting the time calculation
                Dim objResult As Results.Results = DF_MiniOffice.Search.Performance.StartSearch()

                ' searching items
                Dim lt As List(Of Types.ComuneCodiceCatastale) = searchLocale(SearchParameters)

                ' applying list of result
                objResult.Statistics.Found = lt.Count

                ' Found, set just above, includes the demo marker row when searchLocale appended
                ' one; EndSearch closes the timing after the count is set.
                objResult = DF_MiniOffice.Search.Performance.EndSearch(objResult)

                ' Output All fills every form; List, Dataset and ClassArray each fill only their
                ' own form.
                If SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.List Then
                    objResult.List.ComuniCodiciCatastali = lt
                End If

                If SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.Dataset Then
                    'fill dataset object
                    Dim ds As New DataSet
                    Dim listDT As New DataTable
                    ' The typed CodiciCatastali table must supply the id, comune, territoriale,
                    ' urbano, provincia, provinciaestesa and localita columns that get_DataRow
                    ' writes.
                    listDT = New MiniOffice_DataSet.CodiciCatastaliDataTable
                    If lt.Count > 0 Then
                        For Each Item As Types.ComuneCodiceCatastale In lt
                            listDT.Rows.Add(get_DataRow(Item, listDT))
                        Next
                    End If
                    ' The table is added even when nothing matched, so Dataset output always
                    ' carries one table, which may be empty.
                    ds.Tables.Add(listDT)
                    objResult.DataSet.Dati = ds
                End If

                If SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciCatastali.Output = Types.Search.Kind.ClassArray Then
                    ' With no matches, ClassArray is left as it was and is not set to an empty
                    ' list.
                    If lt.Count > 0 Then
                        Dim objArray As New ArrayList
                        For Each Item As Types.ComuneCodiceCatastale In lt
                            objArray.Add(get_DataClassRow(Item))
                        Next
                        objResult.ClassArray = objArray
                    End If
                End If

                Return objResult
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Ensures the cache is loaded, then scans it once in stored order; AllFields requires
        ''' every non-empty criterion to match, and any other CrossSearchCriteria accepts a record
        ''' once any non-empty criterion matches.
        ''' </summary>
        Private Shared Function searchLocale(ByVal SearchParameters As Search.Engine) As List(Of Types.ComuneCodiceCatastale)
            Try
                Format()

                Dim I As Integer = 0
                Dim returnValue As New List(Of Types.ComuneCodiceCatastale)

                For Each Item As Types.ComuneCodiceCatastale In _items
                    Dim Match As Boolean = False

                    If SearchParameters.ComuniCodiciCatastali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then
                        ' With AllFields and every criterion empty, Match stays True and each
                        ' record qualifies.
                        Match = True

                        If SearchParameters.ComuniCodiciCatastali.Comune.Length > 0 Then
                            If Match Then Match = FunctionsShared.Contains(Item.Comune, SearchParameters.ComuniCodiciCatastali.Comune, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Provincia.Length > 0 Then
                            If Match Then Match = FunctionsShared.Contains(Item.Provincia, SearchParameters.ComuniCodiciCatastali.Provincia, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.ProvinciaEstesa.Length > 0 Then
                            If Match Then Match = FunctionsShared.Contains(Item.ProvinciaEstesa, SearchParameters.ComuniCodiciCatastali.ProvinciaEstesa, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Territoriale.Length > 0 Then
                            If Match Then Match = FunctionsShared.Contains(Item.Territoriale, SearchParameters.ComuniCodiciCatastali.Territoriale, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Urbano.Length > 0 Then
                            If Match Then Match = FunctionsShared.Contains(Item.Urbano, SearchParameters.ComuniCodiciCatastali.Urbano, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If
                    Else
                        ' Match starts False, so when every criterion is empty no record
                        ' qualifies; each later test is skipped once a field has matched.
                        Match = False

                        If SearchParameters.ComuniCodiciCatastali.Comune.Length > 0 AndAlso Match = False Then
                            Match = FunctionsShared.Contains(Item.Comune, SearchParameters.ComuniCodiciCatastali.Comune, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Provincia.Length > 0 AndAlso Match = False Then
                            Match = FunctionsShared.Contains(Item.Provincia, SearchParameters.ComuniCodiciCatastali.Provincia, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.ProvinciaEstesa.Length > 0 AndAlso Match = False Then
                            Match = FunctionsShared.Contains(Item.ProvinciaEstesa, SearchParameters.ComuniCodiciCatastali.ProvinciaEstesa, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Territoriale.Length > 0 AndAlso Match = False Then
                            Match = FunctionsShared.Contains(Item.Territoriale, SearchParameters.ComuniCodiciCatastali.Territoriale, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If

                        If SearchParameters.ComuniCodiciCatastali.Urbano.Length > 0 AndAlso Match = False Then
                            Match = FunctionsShared.Contains(Item.Urbano, SearchParameters.ComuniCodiciCatastali.Urbano, SearchParameters.ComuniCodiciCatastali.WordsCriteria)
                        End If
                    End If

                    If Match Then
                        I += 1
                        If SearchParameters.ComuniCodiciCatastali(Types.Kind.ComuniCodiceCatastali) >= I OrElse SearchParameters.ComuniCodiciCatastali(Types.Kind.ComuniCodiceCatastali) < 0 Then
                            returnValue.Add(Item)
                        End If

                        ' Stops at the Nth match only for a positive cap; for example, cap 3 stops
                        ' after the third match, and a demo registration then appends the Limited
                        ' marker, giving 4 rows. Cap 0 never stops early.
                        If SearchParameters.ComuniCodiciCatastali(Types.Kind.ComuniCodiceCatastali) > 0 AndAlso I >= SearchParameters.ComuniCodiciCatastali(Types.Kind.ComuniCodiceCatastali) Then
                            If Registration.Registration.isDemo Then
                                returnValue.Add(Limited)
                            End If
                            Exit For
                        End If
                    End If
                Next

                ' Sorting runs after capping, so the cap keeps the first matches in cache order,
                ' not in sort order, and the marker row is sorted with the rest.
                Return Sort(returnValue, SearchParameters)
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' Sorts by the chosen text field by sorting an array of keys together with a parallel
        ''' array of ids, then rebuilds the list by matching ids; an unrecognised Sort value returns
        ''' the input unchanged.
        ''' </summary>
        Private Shared Function Sort(ByVal Items As List(Of Types.ComuneCodiceCatastale), ByVal SearchParameters As Search.Engine) As List(Of Types.ComuneCodiceCatastale)
            Try

                If Items.Count > 0 Then
                    Dim objSort() As String, YX() As Integer
                    ReDim YX(Items.Count - 1)
                    ReDim objSort(Items.Count - 1)

                    Dim I As Integer = -1
                    For Each Item As Types.ComuneCodiceCatastale In Items
                        I += 1
                        YX(I) = Item.id

                        Select Case SearchParameters.ComuniCodiciCatastali.Sort
                            Case DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali.SortBy.Comune
                                objSort(I) = Item.Comune
                                Exit Select
                            Case DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali.SortBy.Localita
                                objSort(I) = Item.Localita
                                Exit Select
                            Case DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali.SortBy.Provincia
                                objSort(I) = Item.Provincia
                                Exit Select
                            Case Else
                                ' Returns while handling the first record, before any sorting, so
                                ' an unknown sort key keeps the search order.
                                Return Items
                        End Select
                    Next

                    Dim lt As New List(Of Types.ComuneCodiceCatastale)

                    ' Array.Sort reorders YX to follow the keys: keys Roma, Asti, Bari with ids 5,
                    ' 2, 9 give ids 2, 9, 5.
                    Array.Sort(objSort, YX)

                    For Each id As Integer In YX

                        For Each Item As Types.ComuneCodiceCatastale In Items
                            If Item.id = id Then
                                lt.Add(Item)
                                ' Removing the matched record means a repeated id picks the next
                                ' record with that id instead of the same one again; by the end of
                                ' the loop Items is empty.
                                Items.Remove(Item)
                                Exit For
                            End If
                        Next

                    Next

                    Return lt
                End If

                ' Reached only for an empty list, which is returned as it is.
                Return Items
            Catch ex As Exception
                Throw ex
            End Try
        End Function
#End Region

#Region "Limited"
        ''' <summary>
        ''' Marker row shown when a demo copy hits the cap. Its id keeps its default value.
        ''' </summary>
        Private Shared ReadOnly Property Limited() As Types.ComuneCodiceCatastale
            Get
                ' Every text field carries the limited message, so the marker shows whichever
                ' column a caller displays or sorts by.
                Return New Types.ComuneCodiceCatastale() With { _
                     .Comune = FunctionsShared.get_LimitedMessage, _
                     .Provincia = FunctionsShared.get_LimitedMessage, _
                     .ProvinciaEstesa = FunctionsShared.get_LimitedMessage, _
                     .Territoriale = FunctionsShared.get_LimitedMessage, _
                     .Urbano = FunctionsShared.get_LimitedMessage, _
                     .Localita = FunctionsShared.get_LimitedMessage _
                }
            End Get
        End Property
#End Region

#Region "Properties"

        ''' <summary>
        ''' Release date of data
        ''' </summary>
        ''' <value>Return date of release database data</value>
        ''' <returns>String</returns>
        ''' <remarks>None</remarks>
        Public Shared ReadOnly Property ReleaseDate() As String
            Get
                ' Delegates to FunctionsShared for the ComuniCodiceCatastali kind; it does not
                ' read the cache, so it does not trigger Format.
                Return FunctionsShared.AggiornamentoDati(Types.Kind.ComuniCodiceCatastali)
            End Get
        End Property
#End Region

#Region " Conversion "

        ''' <summary>
        ''' Builds a row from the given table's schema without adding it, so the caller adds it;
        ''' text fields pass through convert_ToStringEmpty before they are stored.
        ''' </summary>
        Friend Shared Function get_DataRow(ByVal item As Types.ComuneCodiceCatastale, ByVal lt As DataTable) As DataRow
            Dim returnvalue As DataRow = Nothing
            Try
                returnvalue = lt.NewRow()
                returnvalue("id") = item.id
                returnvalue("comune") = FunctionsShared.convert_ToStringEmpty(item.Comune)
                returnvalue("territoriale") = FunctionsShared.convert_ToStringEmpty(item.Territoriale)
                returnvalue("urbano") = FunctionsShared.convert_ToStringEmpty(item.Urbano)
                returnvalue("provincia") = FunctionsShared.convert_ToStringEmpty(item.Provincia)
                returnvalue("provinciaestesa") = FunctionsShared.convert_ToStringEmpty(item.ProvinciaEstesa)
                returnvalue("localita") = FunctionsShared.convert_ToStringEmpty(item.Localita)
            Catch ex As Exception
                Throw ex
            End Try
            Return returnvalue
        End Function

        ''' <summary>
        ''' Copies the fields one to one into the result class, without the convert_ToStringEmpty
        ''' step used for DataSet rows.
        ''' </summary>
        Private Shared Function get_DataClassRow(ByVal item As Types.ComuneCodiceCatastale) As Results.ClassArray.ComuniCodiciCatastali
            Dim returnvalue As New Results.ClassArray.ComuniCodiciCatastali
            Try
                returnvalue.id = item.id
                returnvalue.Comune = item.Comune
                returnvalue.ProvinciaEstesa = item.ProvinciaEstesa
                returnvalue.Localita = item.Localita
                returnvalue.Provincia = item.Provincia
                returnvalue.Territoriale = item.Territoriale
                returnvalue.Urbano = item.Urbano
            Catch ex As Exception
                Throw ex
            End Try
            Return returnvalue
        End Function

#End Region

    End Class
End Namespace
