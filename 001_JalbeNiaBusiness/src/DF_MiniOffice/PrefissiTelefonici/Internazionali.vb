' Serves a searchable table of international telephone prefixes from a shared in-memory cache,
' filled on first use by loading the stored records and decrypting each country name. A call to
' search runs searchLocale, which calls Format to fill the cache if needed, filters the records by
' country and prefix, caps them by Top and orders them with Sort. search then returns the matches
' as a list, a typed DataSet, a class array, or all three, depending on the requested Output.
Imports System.Xml.Serialization
Imports JalbeNia.Business.DF_MiniOffice.Utility.Prot

Namespace DF_MiniOffice.PrefissiTelefonici


Public Class Internazionali
    Inherits BaseClasses.BaseObject


    ''' <summary>
    ''' Shared cache of decrypted records, empty until Format fills it and reused by every later
    ''' search.
    ''' </summary>
    Protected Shared PrefissiTelefoniciInternazionali As List(Of Types.PrefissoTelefonicoInternazionale) = New List(Of Types.PrefissoTelefonicoInternazionale)

    ''' <summary>
    ''' Fills the cache only when it is Nothing or empty, so loading and decryption normally happen
    ''' once per process rather than once per search.
    ''' </summary>
    Private Shared Sub Format()
        Try
            SyncLock PrefissiTelefoniciInternazionali

                If (PrefissiTelefoniciInternazionali Is Nothing) OrElse _
                   (PrefissiTelefoniciInternazionali.Count = 0) Then
                    ' DoIt returns the stored records with encrypted country names, and UnDoIt
                    ' turns them into plaintext ones before they are cached.
                    PrefissiTelefoniciInternazionali = UnDoIt(DoIt)
                End If
            End SyncLock
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the stored records for the PrefissiTelefoniciInternazionali kind through
    ''' FunctionsShared.LoadIt; at this point each country name is still only in EN_Paese.
    ''' </summary>
    Private Shared Function DoIt() As List(Of Types.PrefissoTelefonicoInternazionale)
        Try
            Return FunctionsShared.LoadIt(Types.Kind.PrefissiTelefoniciInternazionali)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Key and vector are fetched once before the loop. Each record is changed in place and added
    ''' to a new list in input order, so an empty input gives an empty list.
    ''' </summary>
    Private Shared Function UnDoIt(ByVal Items As List(Of Types.PrefissoTelefonicoInternazionale)) As List(Of Types.PrefissoTelefonicoInternazionale)
        Try

            Dim l As New List(Of Types.PrefissoTelefonicoInternazionale)
            Dim SecretKey As String = FunctionsShared.get_SecretKey()
            Dim Vector As String = FunctionsShared.get_Vector()

            For Each pt As Types.PrefissoTelefonicoInternazionale In Items

                pt.Paese = Utility.Prot.Dec.Dec.Decrypt(pt.EN_Paese, SecretKey, Vector)

                ' Clearing the encrypted field leaves only the decoded Paese in the cached
                ' records.
                pt.EN_Paese = Nothing

                l.Add(pt)

            Next

            Return l

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the data-update string that FunctionsShared.AggiornamentoDati reports for this
    ''' dataset.
    ''' </summary>
    Public Shared ReadOnly Property ReleaseDate() As String
        Get
            Return FunctionsShared.AggiornamentoDati(Types.Kind.PrefissiTelefoniciInternazionali)
        End Get
    End Property


    ''' <summary>
    ''' StartSearch and EndSearch wrap the work for the performance figures. Output All fills list,
    ''' DataSet and class array; List, Dataset or ClassArray fills only that one.
    ''' </summary>
    Public Shared Function search( _
        ByVal SearchParameters As Search.Engine _
    ) As Results.Results
        Try
            Dim res As Results.Results = DF_MiniOffice.Search.Performance.StartSearch

            res.List.PrefissiTelefoniciInternazionali = searchLocale(SearchParameters)

            Dim lista As List(Of Types.PrefissoTelefonicoInternazionale) = searchLocale(SearchParameters)

            ' Found is the count after the Top cap, so it includes the demo Limited row when that
            ' row was appended.
            res.Statistics.Found = lista.Count

            res = DF_MiniOffice.Search.Performance.EndSearch(res)

            If (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.All) OrElse _
               (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.List) Then
                res.List.PrefissiTelefoniciInternazionali = lista
            End If

            If (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.All) OrElse _
               (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.Dataset) Then
                Dim ds As New DataSet
                Dim dt As New DataTable

                ' The typed table supplies the id, paese and prefisso columns that get_DataRow
                ' writes.
                dt = New MiniOffice_DataSet.PrefissiTelefoniciInternazionaliDataTable

                If lista.Count > 0 Then
                    For Each item As Types.PrefissoTelefonicoInternazionale In lista
                        dt.Rows.Add(get_DataRow(item, dt))
                    Next
                End If
                ds.Tables.Add(dt)
                res.DataSet.Dati = ds
            End If

            If (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.All) OrElse _
               (SearchParameters.PrefissiTelefoniciInternazionali.Output = Types.Search.Kind.ClassArray) Then
                ' With no matches ClassArray is left unset, while the DataSet branch above still
                ' attaches an empty table.
                If lista.Count > 0 Then
                    Dim ar As New ArrayList
                    For Each item As Types.PrefissoTelefonicoInternazionale In lista
                        ar.Add(get_DataClassRow(item))
                    Next
                    res.ClassArray = ar
                End If
            End If

            Return res

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Filters the cached records against the criteria and then sorts them. With AllFields every
    ''' non-empty criterion must match, so if both are empty every record passes. Otherwise one
    ''' matching non-empty criterion is enough, so if both are empty nothing passes. Matching goes
    ''' through FunctionsShared.Contains with WordsCriteria.
    ''' </summary>
    Private Shared Function searchLocale( _
        ByVal SearchParameters As Search.Engine _
    ) As List(Of Types.PrefissoTelefonicoInternazionale)
        Try
            Format()
            Dim Item As Integer = 0
            Dim ListaPrefissiTelefoniciInternazionali As New List(Of Types.PrefissoTelefonicoInternazionale)
            For Each i As Types.PrefissoTelefonicoInternazionale In PrefissiTelefoniciInternazionali

                Dim WeSelect As Boolean = False

                If SearchParameters.PrefissiTelefoniciInternazionali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then

                    WeSelect = True

                    If SearchParameters.PrefissiTelefoniciInternazionali.Paese.Length > 0 Then
                        If WeSelect = True Then
                            WeSelect = FunctionsShared.Contains(i.Paese, SearchParameters.PrefissiTelefoniciInternazionali.Paese, SearchParameters.PrefissiTelefoniciInternazionali.WordsCriteria)
                        End If
                    End If


                    If SearchParameters.PrefissiTelefoniciInternazionali.Prefisso.Length > 0 Then
                        If WeSelect = True Then
                            WeSelect = FunctionsShared.Contains(i.Prefisso, SearchParameters.PrefissiTelefoniciInternazionali.Prefisso, SearchParameters.PrefissiTelefoniciInternazionali.WordsCriteria)
                        End If
                    End If


                Else

                    WeSelect = False

                    If SearchParameters.PrefissiTelefoniciInternazionali.Paese.Length > 0 Then
                        If WeSelect = False Then
                            WeSelect = FunctionsShared.Contains(i.Paese, SearchParameters.PrefissiTelefoniciInternazionali.Paese, SearchParameters.PrefissiTelefoniciInternazionali.WordsCriteria)
                        End If
                    End If

                    If SearchParameters.PrefissiTelefoniciInternazionali.Prefisso.Length > 0 Then
                        If WeSelect = False Then
                            WeSelect = FunctionsShared.Contains(i.Prefisso, SearchParameters.PrefissiTelefoniciInternazionali.Prefisso, SearchParameters.PrefissiTelefoniciInternazionali.WordsCriteria)
                        End If
                    End If

                End If


                ' Item counts matches only. A negative Top keeps every match, and a Top of zero
                ' keeps none. With Top = 3, matches 1 to 3 are added and the loop exits at the
                ' third; in demo mode Limited is appended even if no fourth match exists.
                If WeSelect = True Then

                    Item = Item + 1


                    If (SearchParameters.PrefissiTelefoniciInternazionali.Top(Types.Kind.PrefissiTelefoniciInternazionali) >= Item) OrElse _
                       (SearchParameters.PrefissiTelefoniciInternazionali.Top(Types.Kind.PrefissiTelefoniciInternazionali) < 0) Then
                        ListaPrefissiTelefoniciInternazionali.Add(i)
                    End If

                    If SearchParameters.PrefissiTelefoniciInternazionali.Top(Types.Kind.PrefissiTelefoniciInternazionali) > 0 Then
                        If Item >= SearchParameters.PrefissiTelefoniciInternazionali.Top(Types.Kind.PrefissiTelefoniciInternazionali) Then
                            If Registration.Registration.isDemo = True Then
                                ListaPrefissiTelefoniciInternazionali.Add(Limited)
                            End If
                            Exit For
                        End If
                    End If

                End If

            Next

            ' The ordering comes from the Sort setting in the parameters. Top has already picked
            ' which records are kept, in cache order.
            Return Sort(ListaPrefissiTelefoniciInternazionali, SearchParameters)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds a key array, holding Paese or Prefisso, alongside an array of ids. Array.Sort(ar,
    ''' kar) reorders the ids with their keys, and the list is then rebuilt by id. For example, keys
    ''' {"Italia","Francia"} with ids {5,7} become ids {7,5}. Any other Sort value returns the list
    ''' unchanged.
    ''' </summary>
    Private Shared Function Sort( _
        ByVal Items As List(Of Types.PrefissoTelefonicoInternazionale), _
        ByVal SearchParameters As Search.Engine _
    ) As List(Of Types.PrefissoTelefonicoInternazionale)
        Try
            If Items.Count > 0 Then

                Dim ar(Items.Count - 1) As String
                Dim kar(Items.Count - 1) As Integer
                Dim count As Integer = -1

                For Each pti As Types.PrefissoTelefonicoInternazionale In Items
                    count = count + 1
                    kar(count) = pti.id

                    ' The Sort value is checked for every item, but an unsupported value exits on
                    ' the first item, before the sorting starts.
                    Select Case SearchParameters.PrefissiTelefoniciInternazionali.Sort


                        Case DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali.SortBy.Paese
                            ar(count) = pti.Paese

                        Case DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali.SortBy.Prefisso
                            ar(count) = pti.Prefisso

                        Case Else
                            Return Items

                    End Select
                Next

                Dim sortedlist As List(Of Types.PrefissoTelefonicoInternazionale) = New List(Of Types.PrefissoTelefonicoInternazionale)

                Array.Sort(ar, kar)

                ' Each sorted id is looked up in the remaining items, so the rebuild scans the
                ' list once per id.
                For Each limitedkey As Integer In kar

                    For Each item As Types.PrefissoTelefonicoInternazionale In Items
                        If item.id = limitedkey Then
                            sortedlist.Add(item)
                            ' Removing the matched record keeps records that share an id distinct:
                            ' each one is taken once, in the order they were in the list.
                            Items.Remove(item)
                            Exit For
                        End If
                    Next

                Next

                Return sortedlist

            Else

                Return Items

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' Demo-mode marker row that puts the limited message in both text fields; its id is left at
    ''' the type's default.
    ''' </summary>
    Private Shared ReadOnly Property Limited() As Types.PrefissoTelefonicoInternazionale
        Get
            Return New Types.PrefissoTelefonicoInternazionale With _
                { _
                .Paese = FunctionsShared.get_LimitedMessage, _
                .Prefisso = FunctionsShared.get_LimitedMessage _
                }
        End Get
    End Property


    ''' <summary>
    ''' Creates a row from lt's schema but does not add it; search adds it to the table. Text fields
    ''' pass through convert_ToStringEmpty before they are stored.
    ''' </summary>
    Friend Shared Function get_DataRow(ByVal item As Types.PrefissoTelefonicoInternazionale, ByVal lt As DataTable) As DataRow
        Dim dr As Data.DataRow = Nothing
        Try
            dr = lt.NewRow

            dr.Item("id") = item.id
            dr.Item("paese") = FunctionsShared.convert_ToStringEmpty(item.Paese)
            dr.Item("prefisso") = FunctionsShared.convert_ToStringEmpty(item.Prefisso)

        Catch ex As Exception
            Throw ex
        End Try
        Return dr
    End Function

    ''' <summary>
    ''' Copies id, Paese and Prefisso into the result class that search collects into ClassArray.
    ''' </summary>
    Private Shared Function get_DataClassRow(ByVal item As Types.PrefissoTelefonicoInternazionale) As Results.ClassArray.PrefissiTelefoniciInternazionali
        Dim cls As New Results.ClassArray.PrefissiTelefoniciInternazionali
        Try
            cls.Paese = item.Paese
            cls.Prefisso = item.Prefisso
            cls.id = item.id
        Catch ex As Exception
            Throw ex
        End Try
        Return cls
    End Function

End Class

End Namespace
