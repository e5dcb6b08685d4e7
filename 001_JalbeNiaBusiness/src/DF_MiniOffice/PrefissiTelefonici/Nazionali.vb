Imports JalbeNia.Business.DF_MiniOffice.Types
Imports JalbeNia.Business.DF_MiniOffice.Search.Parameters

Namespace DF_MiniOffice.PrefissiTelefonici
''' <summary>
''' Serves searches over the national telephone prefix data. The items are loaded once into a shared
''' cache with their district names decrypted. They are then filtered by the criteria in a
''' Search.Engine, capped and sorted, and returned as a list, a DataSet and/or a class array,
''' depending on the requested output kind.
''' </summary>
Public Class Nazionali
    Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.BaseObject

#Region " private members "

    ''' <summary>
    ''' Shared cache used by every search. It starts as an empty list, so the first call to Format
    ''' sees Count = 0 and loads it; after that it holds the already decrypted items.
    ''' </summary>
    Protected Shared PrefissiTelefoniciNazionali As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale) = New List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)

#End Region

#Region " private methods "

    ''' <summary>
    ''' Fills the cache only when it is missing or empty, inside a SyncLock, so concurrent first
    ''' searches do not load it at the same moment. If the loaded data is itself empty, every later
    ''' call loads it again.
    ''' </summary>
    Private Shared Sub Format()
        Try
            SyncLock PrefissiTelefoniciNazionali
                If (PrefissiTelefoniciNazionali Is Nothing) OrElse _
                        (PrefissiTelefoniciNazionali.Count = 0) Then
                    ' Loading and decrypting must run in this order: DoIt yields items whose
                    ' district name is held only in EN_DistrettoTelefonico, and UnDoIt makes it
                    ' readable.
                    PrefissiTelefoniciNazionali = UnDoIt(DoIt())
                End If
            End SyncLock
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads the raw items of this kind through FunctionsShared.LoadIt; their district names cannot
    ''' be searched until UnDoIt has processed them.
    ''' </summary>
    Private Shared Function DoIt() As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)
        Try
            Return FunctionsShared.LoadIt(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Decrypts the district name of each loaded item in place and clears the encrypted bytes. It
    ''' returns a new list that holds the same item objects in the same order; the other fields are
    ''' kept as loaded.
    ''' </summary>
    Private Shared Function UnDoIt(ByVal Items As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)) As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)
        Dim Retval As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)

        Try
            Retval = New List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)
            ' The key and vector are fetched once and reused for every item.
            Dim SecretKey As String = FunctionsShared.get_SecretKey()
            Dim Vector As String = FunctionsShared.get_Vector()

            For Each item As JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale In Items
                item.DistrettoTelefonico = JalbeNia.Business.DF_MiniOffice.Utility.Prot.Dec.Dec.Decrypt(item.EN_DistrettoTelefonico, SecretKey, Vector)
                ' Clearing the encrypted copy leaves only the readable value in the cache.
                item.EN_DistrettoTelefonico = Nothing
                Retval.Add(item)
            Next
            Return Retval
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " private methods, search "

    ''' <summary>
    ''' Runs one search and packs the matches according to Output: All fills the list, the DataSet
    ''' and the class array, while List, Dataset and ClassArray each fill only their own output.
    ''' </summary>
    Public Shared Function search(ByVal SearchParameters As JalbeNia.Business.DF_MiniOffice.Search.Engine) As JalbeNia.Business.DF_MiniOffice.Results.Results
        Dim retval As JalbeNia.Business.DF_MiniOffice.Results.Results
        Try
            ' StartSearch returns Results with timing started and every per-kind list already
            ' empty, so outputs not filled below stay empty lists.
            retval = JalbeNia.Business.DF_MiniOffice.Search.Performance.StartSearch()

            Dim SearchResult As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale) = searchLocale(SearchParameters)
            ' Found counts what searchLocale returned, so in demo mode it includes the placeholder
            ' row added when the cap is reached.
            retval.Statistics.Found = SearchResult.Count

            ' The timer stops before the outputs are built, so the elapsed time covers only
            ' filtering and sorting.
            retval = JalbeNia.Business.DF_MiniOffice.Search.Performance.EndSearch(retval)

            If (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.All) OrElse _
                (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.List) Then _
                retval.List.PrefissiTelefoniciNazionali = SearchResult

            If (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.All) OrElse _
                (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.Dataset) Then

                Dim DataSet As DataSet = New DataSet
                Dim Table As DataTable = New DataTable
                ' The typed table supplies the columns that get_DataRow writes to. The DataSet
                ' receives this table even when no item matched.
                Table = New MiniOffice_DataSet.PrefissiTelefoniciNazionaliDataTable()
                If SearchResult.Count > 0 Then
                    For Each Item As JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale In SearchResult
                        Table.Rows.Add(get_DataRow(Item, Table))
                    Next
                End If
                DataSet.Tables.Add(Table)
                retval.DataSet.Dati = DataSet

            End If

            If (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.All) OrElse _
                (SearchParameters.PrefissiTelefoniciNazionali.Output = JalbeNia.Business.DF_MiniOffice.Types.Search.Kind.ClassArray) Then
                ' With no matches, ClassArray is not assigned here.
                If SearchResult.Count > 0 Then
                    Dim al As ArrayList = New ArrayList()
                    For Each itm As PrefissoTelefonicoNazionale In SearchResult
                        al.Add(get_DataClassRow(itm))
                    Next
                    retval.ClassArray = al
                End If
            End If

            Return retval

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Filters the cached items against the criteria, applies the result cap and returns the
    ''' matches sorted. Empty criterion strings are skipped. With AllFields, each non-empty
    ''' criterion must match; otherwise one match is enough. With no criteria given, AllFields
    ''' returns every item and the other mode returns none. Example: with Provincia and Regione both
    ''' set, AllFields keeps an item only if both Contains calls succeed, while the other mode keeps
    ''' an item that matches either one.
    ''' </summary>
    Private Shared Function searchLocale(ByVal SearchParameters As JalbeNia.Business.DF_MiniOffice.Search.Engine) As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)
        Try
            ' Loads the cache on the first search.
            Format()

            Dim Found As Integer = 0

            Dim SearchResultsTemp As List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale) = New List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)

            For Each Item As JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale In PrefissiTelefoniciNazionali
                Dim _tmp As Boolean = False
                If (SearchParameters.PrefissiTelefoniciNazionali.CrossSearchCriteria = JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria.AllFields) Then
                    _tmp = True
                    If SearchParameters.PrefissiTelefoniciNazionali.DistrettoTelefonico.Length > 0 Then
                        ' Once a criterion fails, _tmp stays False and the later Contains calls
                        ' are not made.
                        If _tmp Then _
                            _tmp = FunctionsShared.Contains(Item.DistrettoTelefonico, SearchParameters.PrefissiTelefoniciNazionali.DistrettoTelefonico, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Provincia.Length > 0 Then
                        If _tmp Then _
                            _tmp = FunctionsShared.Contains(Item.Provincia, SearchParameters.PrefissiTelefoniciNazionali.Provincia, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Prefisso.Length > 0 Then
                        If _tmp Then _
                            _tmp = FunctionsShared.Contains(Item.Prefisso, SearchParameters.PrefissiTelefoniciNazionali.Prefisso, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Regione.Length > 0 Then
                        If _tmp Then _
                            _tmp = FunctionsShared.Contains(Item.Regione, SearchParameters.PrefissiTelefoniciNazionali.Regione, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                    End If
                Else
                    _tmp = False
                    If SearchParameters.PrefissiTelefoniciNazionali.DistrettoTelefonico.Length > 0 Then
                        ' Later criteria are checked only while no earlier one has matched.
                        If (_tmp = False) Then
                            _tmp = FunctionsShared.Contains(Item.DistrettoTelefonico, SearchParameters.PrefissiTelefoniciNazionali.DistrettoTelefonico, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                        End If
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Provincia.Length > 0 Then
                        If (_tmp = False) Then
                            _tmp = FunctionsShared.Contains(Item.Provincia, SearchParameters.PrefissiTelefoniciNazionali.Provincia, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                        End If
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Prefisso.Length > 0 Then
                        If (_tmp = False) Then
                            _tmp = FunctionsShared.Contains(Item.Prefisso, SearchParameters.PrefissiTelefoniciNazionali.Prefisso, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                        End If
                    End If
                    If SearchParameters.PrefissiTelefoniciNazionali.Regione.Length > 0 Then
                        If (_tmp = False) Then
                            _tmp = FunctionsShared.Contains(Item.Regione, SearchParameters.PrefissiTelefoniciNazionali.Regione, SearchParameters.PrefissiTelefoniciNazionali.WordsCriteria)
                        End If
                    End If
                End If

                If _tmp Then
                    Found += 1
                    ' The value indexed by this kind acts as the result cap. A negative value
                    ' means no cap, a positive value N keeps the first N matches, and zero adds
                    ' nothing while the scan runs to the end. Example with cap 3: matches 1 to 3
                    ' are added.
                    If (SearchParameters.PrefissiTelefoniciNazionali(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali) >= Found) OrElse _
                                (SearchParameters.PrefissiTelefoniciNazionali(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali) < 0) Then
                        SearchResultsTemp.Add(Item)
                    End If
                    ' Reaching a positive cap ends the scan. In demo mode a placeholder item
                    ' carrying the limited message is appended, so a cap of 3 returns 4 entries.
                    If (SearchParameters.PrefissiTelefoniciNazionali(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali) > 0) _
                                AndAlso (Found >= SearchParameters.PrefissiTelefoniciNazionali(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali)) Then
                        If Registration.Registration.isDemo Then
                            SearchResultsTemp.Add(get_Limited())
                            Exit For
                        Else
                            Exit For
                        End If

                    End If
                End If
            Next

            ' The placeholder, if present, is sorted together with the real items.
            Return Sort(SearchResultsTemp, SearchParameters)

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Orders the items by the field named in Sort. Keys and ids go into parallel arrays;
    ''' Array.Sort reorders the ids along with the keys, and each id is then looked up in Items to
    ''' rebuild the list. Example: keys ("Roma", "Ancona") with ids (7, 3) become ("Ancona", "Roma")
    ''' and (3, 7), so item 3 comes first. Array.Sort is not stable, so items with equal keys may
    ''' change places.
    ''' </summary>
    Private Shared Function Sort(ByVal Items As List(Of PrefissoTelefonicoNazionale), ByVal SearchParameters As JalbeNia.Business.DF_MiniOffice.Search.Engine) As List(Of PrefissoTelefonicoNazionale)
        Try
            If Items.Count > 0 Then
                Dim SortBy() As String
                ReDim SortBy(Items.Count - 1)
                Dim SortBy_ID() As Integer
                ReDim SortBy_ID(Items.Count - 1)
                Dim SortByIndex As Integer = -1
                For Each Item As PrefissoTelefonicoNazionale In Items
                    SortByIndex += 1
                    SortBy_ID(SortByIndex) = Item.id
                    ' The choice is the same for every item. NotSorted, or any unlisted value,
                    ' reaches Case Else on the first item and returns the input unchanged.
                    Select Case SearchParameters.PrefissiTelefoniciNazionali.Sort
                        Case JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali.SortBy.DistrettoTelefonico
                            SortBy(SortByIndex) = Item.DistrettoTelefonico
                        Case JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali.SortBy.Prefisso
                            SortBy(SortByIndex) = Item.Prefisso
                        Case JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali.SortBy.Provincia
                            SortBy(SortByIndex) = Item.Provincia
                        Case JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali.SortBy.Regione
                            SortBy(SortByIndex) = Item.Regione
                        Case Else
                            Return Items
                    End Select
                Next
                Dim Items_Sorted As New List(Of PrefissoTelefonicoNazionale)
                System.Array.Sort(SortBy, SortBy_ID)
                For Each Index As Integer In SortBy_ID
                    For Each Item As PrefissoTelefonicoNazionale In Items
                        With Item
                            If .id = Index Then
                                Items_Sorted.Add(Item)
                                ' Removing the matched item means that two items sharing an id are
                                ' taken in turn rather than the first one twice. Exit For right
                                ' after the removal stops the enumeration of the changed list. The
                                ' caller's list is emptied as the loop goes on.
                                Items.Remove(Item)
                                Exit For
                            End If
                        End With
                    Next
                Next
                Return Items_Sorted
            Else
                Return Items
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds the demo placeholder row with the limited message in each of its four text fields;
    ''' its id is left at its default value.
    ''' </summary>
    Private Shared Function get_Limited() As PrefissoTelefonicoNazionale
        Return New PrefissoTelefonicoNazionale() With {
            .DistrettoTelefonico = FunctionsShared.get_LimitedMessage, _
            .Prefisso = FunctionsShared.get_LimitedMessage, _
            .Provincia = FunctionsShared.get_LimitedMessage, _
            .Regione = FunctionsShared.get_LimitedMessage _
        }
    End Function

#End Region

#Region " private methods, release "

    ''' <summary>
    ''' Delegates to FunctionsShared.AggiornamentoDati for this data kind.
    ''' </summary>
    Public Shared ReadOnly Property ReleaseDate() As String
        Get
            Return FunctionsShared.AggiornamentoDati(JalbeNia.Business.DF_MiniOffice.Types.Kind.PrefissiTelefoniciNazionali)
        End Get
    End Property

#End Region

#Region " private method, datarow "

    ''' <summary>
    ''' Creates a row but does not add it; the caller does that. The column names must match the
    ''' typed PrefissiTelefoniciNazionaliDataTable, and the text fields pass through
    ''' convert_ToStringEmpty before they are stored.
    ''' </summary>
    Friend Shared Function get_DataRow(ByVal item As PrefissoTelefonicoNazionale, ByVal lt As DataTable) As DataRow
        Dim dr As DataRow = Nothing
        Try
            dr = lt.NewRow()
            dr("id") = item.id
            dr("distrettotelefonico") = FunctionsShared.convert_ToStringEmpty(item.DistrettoTelefonico)
            dr("provincia") = FunctionsShared.convert_ToStringEmpty(item.Provincia)
            dr("prefisso") = FunctionsShared.convert_ToStringEmpty(item.Prefisso)
            dr("regione") = FunctionsShared.convert_ToStringEmpty(item.Regione)
        Catch ex As System.Exception
            Throw ex
        End Try
        Return dr
    End Function

    ''' <summary>
    ''' Copies the id and the four text fields into the class-array row type used for ClassArray
    ''' output.
    ''' </summary>
    Private Shared Function get_DataClassRow(ByVal item As JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale) As JalbeNia.Business.DF_MiniOffice.Results.ClassArray.PrefissiTelefoniciNazionali
        Dim cr As New JalbeNia.Business.DF_MiniOffice.Results.ClassArray.PrefissiTelefoniciNazionali()
        Try
            cr.DistrettoTelefonico = item.DistrettoTelefonico
            cr.Prefisso = item.Prefisso
            cr.Provincia = item.Provincia
            cr.Regione = item.Regione
            cr.ID = item.id
            cr.Provincia = item.Provincia
        Catch ex As System.Exception
            Throw ex
        End Try
        Return cr
    End Function

#End Region

End Class
End Namespace
