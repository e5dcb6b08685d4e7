' Searches a cached list of municipality records, each with a name, a province and a code, and
' returns the matches as a list, a DataSet, an ArrayList of result objects, or all three. The
' cache is filled on the first search. Format loads the stored records through DoIt and passes
' them to UnDoIt, which decrypts each record's name. search times the work and calls searchLocale,
' which filters the cache by the criteria and the Top limit and then passes the matches to Sort.
' search then builds the requested outputs.
Imports JalbeNia.Business.DF_MiniOffice.Types
Imports JalbeNia.Business.DF_MiniOffice.Search
Imports JalbeNia.Business.DF_MiniOffice.Results

Namespace DF_MiniOffice.Comuni


  Public Class CodiciFiscali
        Inherits BaseClasses.BaseObject


#Region "Loadings and formats of basic classes"

    ''' <summary>
    ''' Shared cache that Format fills and searchLocale reads. It stays empty until the first
    ''' search, and every later search reuses the decrypted records.
    ''' </summary>
    Protected Shared CodiciComuniFiscali As New List(Of Types.ComuneCodiceFiscale)

    ''' <summary>
    ''' Formats data and saves it. 
    ''' Checks if references must be updated.
    ''' </summary>
    Private Shared Sub Format()
      Try

        SyncLock CodiciComuniFiscali

          ' Records are loaded only while the cache is empty, so repeated searches skip the load
          ' and the decryption.
          If CodiciComuniFiscali Is Nothing OrElse CodiciComuniFiscali.Count = 0 Then

            ' DoIt runs first because UnDoIt needs the loaded records before it can turn each
            ' encrypted name into plain text.
            CodiciComuniFiscali = UnDoIt(DoIt)

          End If

        End SyncLock

      Catch ex As Exception
        Throw ex
      End Try
    End Sub

    ''' <summary>
    ''' Loads data from XML saved file 
    ''' </summary>
    Private Shared Function DoIt() As List(Of Types.ComuneCodiceFiscale)
      Try

        Return FunctionsShared.LoadIt(Types.Kind.ComuniCodiciFiscali)

      Catch ex As Exception
        Throw ex
      End Try
    End Function


    ''' <summary>
    ''' Decrypts and formats data 
    ''' </summary>
    Private Shared Function UnDoIt(ByVal Items As List(Of Types.ComuneCodiceFiscale)) As List(Of Types.ComuneCodiceFiscale)
      Try

        Dim rt As New List(Of Types.ComuneCodiceFiscale)

        Dim SecretKey As String = FunctionsShared.get_SecretKey()
        Dim Vector As String = FunctionsShared.get_Vector()

        ' Each record is changed in place, so the returned list holds the same objects that DoIt
        ' loaded.
        For Each t As Types.ComuneCodiceFiscale In Items

          t.Comune = Utility.Prot.Dec.Dec.Decrypt(t.EN_Comune, SecretKey, Vector)

          ' Clearing the encrypted name leaves only the plain-text Comune on the cached records.
          t.EN_Comune = Nothing

          rt.Add(t)

        Next

        Return rt

      Catch ex As Exception
        Throw ex
      End Try
    End Function


#End Region

    Public Shared Function search(ByVal SearchParameters As Engine) As Results.Results
      Try

        Dim rt As Results.Results = Performance.StartSearch

        Dim codicifiscali As List(Of Types.ComuneCodiceFiscale) = searchLocale(SearchParameters)

        ' Found comes from the match count. In demo mode that count includes the marker row added
        ' by searchLocale.
        rt.Statistics.Found = codicifiscali.Count

        ' The timer stops before any output is built, so the recorded time covers only filtering
        ' and sorting.
        rt = Performance.EndSearch(rt)


        ' Output All fills the list, the DataSet and the ClassArray. Each other output kind fills
        ' only its own result.
        If SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.List Then


          rt.List.ComuniCodiciFiscali = codicifiscali


        End If

        If SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.Dataset Then


          Dim ds As New System.Data.DataSet
          Dim dt As New System.Data.DataTable

          ' The plain table is replaced by the typed table so that get_DataRow can fill its id,
          ' comune, provincia and codicecomune columns.
          dt = New MiniOffice_DataSet.CodiciFiscaliDataTable

          If codicifiscali.Count > 0 Then

            For Each item As Types.ComuneCodiceFiscale In codicifiscali


              dt.Rows.Add(get_DataRow(item, dt))

            Next

          End If

          ' When nothing matches, the DataSet still receives one empty table.
          ds.Tables.Add(dt)

          rt.DataSet.Dati = ds


        End If

        If SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.All OrElse SearchParameters.ComuniCodiciFiscali.Output = Types.Search.Kind.ClassArray Then


          ' When nothing matches, ClassArray is left as StartSearch returned it.
          If codicifiscali.Count > 0 Then

            Dim dataclassrow As New ArrayList


            For Each item As Types.ComuneCodiceFiscale In codicifiscali


              dataclassrow.Add(get_DataClassRow(item))

            Next

            rt.ClassArray = dataclassrow


          End If


        End If

        Return rt

      Catch ex As Exception
        Throw ex
      End Try
    End Function


    Private Shared Function searchLocale(ByVal SearchParameters As Engine) As List(Of Types.ComuneCodiceFiscale)
      Try

        ' Format makes sure the cache is loaded before the loop reads it.
        Format()


        Dim counter As Integer = 0


        Dim results As New List(Of Types.ComuneCodiceFiscale)

        For Each t As Types.ComuneCodiceFiscale In CodiciComuniFiscali

          Dim found As Boolean = False

          ' AllFields accepts a record only when every non-empty criterion matches. Any other
          ' setting accepts it when one non-empty criterion matches. Example: with Comune "Roma"
          ' and Provincia "RM", AllFields needs both Contains checks to succeed, while the other
          ' mode needs only one. When all three criteria are empty, AllFields matches every record
          ' and the other mode matches none.
          If SearchParameters.ComuniCodiciFiscali.CrossSearchCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields Then


            found = True

            If SearchParameters.ComuniCodiciFiscali.Comune.Length > 0 Then
              If found = True Then found = FunctionsShared.Contains(t.Comune, SearchParameters.ComuniCodiciFiscali.Comune, SearchParameters.ComuniCodiciFiscali.WordsCriteria)
            End If
            If SearchParameters.ComuniCodiciFiscali.Provincia.Length > 0 Then
              If found = True Then found = FunctionsShared.Contains(t.Provincia, SearchParameters.ComuniCodiciFiscali.Provincia, SearchParameters.ComuniCodiciFiscali.WordsCriteria)
            End If
            If SearchParameters.ComuniCodiciFiscali.CodiceComune.Length > 0 Then
              If found = True Then found = FunctionsShared.Contains(t.CodiceComune, SearchParameters.ComuniCodiciFiscali.CodiceComune, SearchParameters.ComuniCodiciFiscali.WordsCriteria)
            End If

          Else

            found = False

            If SearchParameters.ComuniCodiciFiscali.Comune.Length > 0 AndAlso found = False Then found = FunctionsShared.Contains(t.Comune, SearchParameters.ComuniCodiciFiscali.Comune, SearchParameters.ComuniCodiciFiscali.WordsCriteria)
            If SearchParameters.ComuniCodiciFiscali.Provincia.Length > 0 AndAlso found = False Then found = FunctionsShared.Contains(t.Provincia, SearchParameters.ComuniCodiciFiscali.Provincia, SearchParameters.ComuniCodiciFiscali.WordsCriteria)
            If SearchParameters.ComuniCodiciFiscali.CodiceComune.Length > 0 AndAlso found = False Then found = FunctionsShared.Contains(t.CodiceComune, SearchParameters.ComuniCodiciFiscali.CodiceComune, SearchParameters.ComuniCodiciFiscali.WordsCriteria)

          End If

          If found = True Then


            counter += 1

            ' Top below zero means no limit. With Top = 0 nothing is ever added. With Top = 3
            ' the first three matches are kept.
            If SearchParameters.ComuniCodiciFiscali.Top(Types.Kind.ComuniCodiciFiscali) >= counter OrElse SearchParameters.ComuniCodiciFiscali.Top(Types.Kind.ComuniCodiciFiscali) < 0 Then
              results.Add(t)
            End If

            ' The loop stops at the Top-th match, so in demo mode the marker row is appended even
            ' when no further match exists. Because sorting runs afterwards, the marker is sorted
            ' together with the real rows.
            If SearchParameters.ComuniCodiciFiscali.Top(Types.Kind.ComuniCodiciFiscali) > 0 AndAlso counter >= SearchParameters.ComuniCodiciFiscali.Top(Types.Kind.ComuniCodiciFiscali) Then
              If Registration.Registration.isDemo Then
                results.Add(get_Limited)
              End If
              Exit For
            End If

          End If

        Next

        ' Sorting runs on the list that the Top limit has already cut down.
        Return Sort(results, SearchParameters)


      Catch ex As Exception
        Throw ex
      End Try
    End Function

    Private Shared Function Sort(ByVal Items As List(Of Types.ComuneCodiceFiscale), ByVal SearchParameters As Engine) As List(Of Types.ComuneCodiceFiscale)
      Try

        If Items.Count > 0 Then

          ' Parallel arrays hold each item's sort key and its id at the same index.
          Dim mychar(Items.Count - 1) As String
          Dim myint(Items.Count - 1) As Integer

          Dim index As Integer = -1

          For Each codiciFiscali As Types.ComuneCodiceFiscale In Items
            index += 1

            myint(index) = codiciFiscali.id
            ' Any Sort value other than Comune or Provincia returns the items unsorted as soon as
            ' the first item is reached.
            Select Case SearchParameters.ComuniCodiciFiscali.Sort
              Case Parameters.ComuniCodiciFiscali.SortBy.Comune
                mychar(index) = codiciFiscali.Comune

              Case Parameters.ComuniCodiciFiscali.SortBy.Provincia
                mychar(index) = codiciFiscali.Provincia

              Case Else
                Return Items
            End Select
          Next


          Dim srt As New List(Of Types.ComuneCodiceFiscale)

          ' Array.Sort reorders the ids together with their keys. Example: keys Roma, Ancona,
          ' Milano with ids 5, 2, 9 become Ancona, Milano, Roma with ids 2, 9, 5, and the items
          ' are emitted in that id order.
          Array.Sort(mychar, myint)

          For Each id As Integer In myint

            For Each codiciFiscali As Types.ComuneCodiceFiscale In Items

              If codiciFiscali.id = id Then

                srt.Add(codiciFiscali)
                ' Each placed item is removed, so items that share an id are each placed once
                ' instead of the first one twice. This also empties the list that was passed in.
                Items.Remove(codiciFiscali)
                Exit For

              End If

            Next

          Next

          Return srt

        End If

        Return Items

      Catch ex As Exception
        Throw ex
      End Try
    End Function

    Private Shared Function get_Limited() As Types.ComuneCodiceFiscale
      ' Builds the demo marker row, whose three text fields carry the limited message and whose id
      ' keeps its default value.
      Return New Types.ComuneCodiceFiscale() With {.Comune = FunctionsShared.get_LimitedMessage, _
                                                   .Provincia = FunctionsShared.get_LimitedMessage, _
                                                   .CodiceComune = FunctionsShared.get_LimitedMessage}

    End Function


#Region "Function for Outputs"

    Public Shared Function get_ReleaseDate() As String
      Return FunctionsShared.AggiornamentoDati(Types.Kind.ComuniCodiciFiscali)
    End Function

    ''' <summary>
    ''' Rreturns a dataRow for output in a DatTable instance.
    ''' </summary>
    Friend Shared Function get_DataRow(ByVal item As Types.ComuneCodiceFiscale, ByVal lt As System.Data.DataTable) As System.Data.DataRow

      Dim rt As System.Data.DataRow = Nothing

      Try

        ' NewRow creates a row with the table's schema but does not add it; search adds the row to
        ' the table.
        rt = lt.NewRow
        rt("id") = item.id
        rt("comune") = FunctionsShared.convert_ToStringEmpty(item.Comune)
        rt("provincia") = FunctionsShared.convert_ToStringEmpty(item.Provincia)
        rt("codicecomune") = FunctionsShared.convert_ToStringEmpty(item.CodiceComune)

      Catch ex As Exception
        Throw ex
      End Try

      Return rt

    End Function

    Private Shared Function get_DataClassRow(ByVal item As Types.ComuneCodiceFiscale) As Results.ClassArray.ComuniCodiciFiscali
      ' Copies the four fields into the result type that search collects into the ClassArray
      ' output.
      Dim rt As New Results.ClassArray.ComuniCodiciFiscali

      Try

        rt.CodiceComune = item.CodiceComune
        rt.Comune = item.Comune
        rt.id = item.id
        rt.Provincia = item.Provincia

      Catch ex As Exception
        Throw ex
      End Try

      Return rt
    End Function

#End Region


  End Class


End Namespace
